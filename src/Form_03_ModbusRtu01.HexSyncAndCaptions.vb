' Keeps pairs of NumericUpDown controls in step, where each control is paired with one whose name
' ends in Hex, switches which Fc06 value input is shown, relabels the form's controls in Chinese
' or English, and owner-draws the tab headers. The paired controls are linked only through their
' ValueChanged handlers: a change in either control is copied to the other, and the copy raises
' the partner's handler once more. The loop stops because the NumericUpDown Value setter raises
' ValueChanged only when the value actually differs. The two caption handlers set the same
' controls and can be clicked in any order, each fully overwriting the other's text.
Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

#Region "Sync number scroll bar"

    Private Sub NmrUD_MdRtuFc03Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc03Address.ValueChanged
        ' Assigning Value raises the Hex control's ValueChanged, whose handler writes the same
        ' number back here; the setter sees no change and raises nothing, so the echo ends after
        ' one round. Both controls need the same Minimum and Maximum, since the Value setter
        ' throws ArgumentOutOfRangeException for a number outside the receiving control's range.
        NmrUD_MdRtuFc03AddressHex.Value = NmrUD_MdRtuFc03Address.Value
    End Sub

    Private Sub NmrUD_MdRtuFc03Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc03AddressHex.ValueChanged
        ' Reverse half of the Fc03 pair. For example, entering 255 in the Hex control sets the
        ' decimal control to 255, and that echo back to the Hex control changes nothing, so the
        ' handlers stop.
        NmrUD_MdRtuFc03Address.Value = NmrUD_MdRtuFc03AddressHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc04Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc04Address.ValueChanged
        NmrUD_MdRtuFc04AddressHex.Value = NmrUD_MdRtuFc04Address.Value
    End Sub

    Private Sub NmrUD_MdRtuFc04Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc04AddressHex.ValueChanged
        NmrUD_MdRtuFc04Address.Value = NmrUD_MdRtuFc04AddressHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc05Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc05Address.ValueChanged
        NmrUD_MdRtuFc05AddressHex.Value = NmrUD_MdRtuFc05Address.Value
    End Sub

    Private Sub NmrUD_MdRtuFc05Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc05AddressHex.ValueChanged
        NmrUD_MdRtuFc05Address.Value = NmrUD_MdRtuFc05AddressHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc06Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc06Address.ValueChanged
        NmrUD_MdRtuFc06AddressHex.Value = NmrUD_MdRtuFc06Address.Value
    End Sub

    Private Sub NmrUD_MdRtuFc06Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc06AddressHex.ValueChanged
        NmrUD_MdRtuFc06Address.Value = NmrUD_MdRtuFc06AddressHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc15Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc15AddressHex.ValueChanged
        ' Only this Hex-to-decimal direction is handled in this file for Fc15, so the decimal
        ' control follows edits made in the Hex control.
        NmrUD_MdRtuFc15Address.Value = NmrUD_MdRtuFc15AddressHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc16Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc16AddressHex.ValueChanged
        ' As with Fc15, this file copies the Fc16 address only from the Hex control to its
        ' partner.
        NmrUD_MdRtuFc16Address.Value = NmrUD_MdRtuFc16AddressHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc06SetValue_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc06SetValue.ValueChanged
        ' The single-word Fc06 set value uses the same two-way copy as the address pairs. Its
        ' range limits must match its Hex partner, or a copy across throws.
        NmrUD_MdRtuFc06SetValueHex.Value = NmrUD_MdRtuFc06SetValue.Value
    End Sub

    Private Sub NmrUD_MdRtuFc06SetValueHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc06SetValueHex.ValueChanged
        NmrUD_MdRtuFc06SetValue.Value = NmrUD_MdRtuFc06SetValueHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc06SetValue2word_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc06SetValue2word.ValueChanged
        ' The two-word set value has its own Hex partner. This pair is kept in step whether or not
        ' it is the visible input.
        NmrUD_MdRtuFc06SetValue2wordHex.Value = NmrUD_MdRtuFc06SetValue2word.Value
    End Sub

    Private Sub NmrUD_MdRtuFc06SetValue2wordHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc06SetValue2wordHex.ValueChanged
        NmrUD_MdRtuFc06SetValue2word.Value = NmrUD_MdRtuFc06SetValue2wordHex.Value
    End Sub
#End Region

    Private Sub RdBtn_MdRtuFc06_1wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_MdRtuFc06_1wordDec.CheckedChanged
        ' CheckedChanged also fires on the button being cleared. The guard lets only the newly
        ' checked button act, so the two radio handlers never fight over visibility.
        If RdBtn_MdRtuFc06_1wordDec.Checked Then
            NmrUD_MdRtuFc06SetValue.Visible = True
            NmrUD_MdRtuFc06SetValue2word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_MdRtuFc06_2wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_MdRtuFc06_2wordDec.CheckedChanged
        If RdBtn_MdRtuFc06_2wordDec.Checked Then
            ' Shows the two-word input in place of the single-word one. The hidden control keeps
            ' its current value rather than being reset.
            NmrUD_MdRtuFc06SetValue.Visible = False
            NmrUD_MdRtuFc06SetValue2word.Visible = True
        End If
    End Sub


#Region "Chinese / English"
    ''' <summary>
    ''' Overwrites the caption of every labelled control on the setup page and each function tab
    ''' with fixed Chinese text. Calling it twice is harmless, because each assignment replaces the
    ''' text outright.
    ''' </summary>
    Private Sub Btn_Chinese_Click(sender As Object, e As EventArgs) Handles Btn_Chinese.Click
        '----TabPage RTU communication setup
        Btn_OpenRtuCom.Text = "開啟"
        Btn_CloseRtuCom.Text = "關閉"
        ' Both language handlers blank the group box caption, so the group box has no title in
        ' either language.
        GroupBox_RTUcomSetup.Text = ""
        Lbl_ComSelect.Text = "通訊埠"
        lbl_baud.Text = "鲍率"
        Lbl_DataBit.Text = "資料位元"
        Lbl_ParityBit.Text = "同位位元"
        Lbl_StopBit.Text = "停止位元"
        ' vbCrLf splits the button caption over two lines here, while the English handler uses
        ' three. The button must be tall enough for whichever caption is set.
        Btn_refresh_comport.Text = "更新" + vbCrLf + "通訊埠"

        '----Tab 01----
        Lbl_MdRtuFc01Station.Text = "站號"
        Lbl_MdRtuFc01Function.Text = "功能碼"
        Lbl_MdRtuFc01Address.Text = "位址"
        Lbl_MdRtuFc01Qty.Text = "數量"
        Btn_MdRtuFc01Read.Text = "讀取"
        CkBox_MdRtuFc01Active.Text = "連續"
        CkBox_MdRtuFc01Log.Text = "紀錄"
        Lbl_MdRtuFc01RecordTimes.Text = "紀錄 次數"
        Lbl_MdRtuFc01SamplingSec.Text = "間隔 秒數"
        RdBtn_MdRtuFc01Up.Text = "最新置頂"
        RdBtn_MdRtuFc01Down.Text = "最新置底"
        CkBox_MdRtuFc01AutoSaveCsv.Text = "自動存檔"
        ' The CSV save buttons keep the same English caption in both languages.
        Btn_MdRtuFc01SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc01ClearDgv.Text = "清除表格"

        '----Tab 02----
        Lbl_MdRtuFc02Station.Text = "站號"
        Lbl_MdRtuFc02Function.Text = "功能碼"
        Lbl_MdRtuFc02Address.Text = "位址"
        Lbl_MdRtuFc02Qty.Text = "數量"
        Btn_MdRtuFc02Read.Text = "讀取"
        CkBox_MdRtuFc02Active.Text = "連續"
        CkBox_MdRtuFc02Log.Text = "紀錄"
        Lbl_MdRtuFc02RecordTimes.Text = "紀錄 次數"
        Lbl_MdRtuFc02SamplingSec.Text = "間隔 秒數"
        RdBtn_MdRtuFc02Up.Text = "最新置頂"
        RdBtn_MdRtuFc02Down.Text = "最新置底"
        CkBox_MdRtuFc02AutoSaveCsv.Text = "自動存檔"
        Btn_MdRtuFc02SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc02ClearDgv.Text = "清除表格"

        '----Tab 03----
        Lbl_MdRtuFc03Station.Text = "站號"
        Lbl_MdRtuFc03Function.Text = "功能碼"
        Lbl_MdRtuFc03Address.Text = "位址"
        Lbl_MdRtuFc03Qty.Text = "數量"
        Btn_MdRtuFc03Read.Text = "讀取"
        CkBox_MdRtuFc03Active.Text = "連續"
        CkBox_MdRtuFc03Log.Text = "紀錄"
        Lbl_MdRtuFc03RecordTimes.Text = "紀錄 次數"
        Lbl_MdRtuFc03SamplingSec.Text = "間隔 秒數"
        RdBtn_MdRtuFc03Up.Text = "最新置頂"
        RdBtn_MdRtuFc03Down.Text = "最新置底"
        CkBox_MdRtuFc03AutoSaveCsv.Text = "自動存檔"
        Btn_MdRtuFc03SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc03ClearDgv.Text = "清除表格"

        '----Tab 04----
        Lbl_MdRtuFc04Station.Text = "站號"
        Lbl_MdRtuFc04Function.Text = "功能碼"
        Lbl_MdRtuFc04Address.Text = "位址"
        Lbl_MdRtuFc04Qty.Text = "數量"
        Btn_MdRtuFc04Read.Text = "讀取"
        CkBox_MdRtuFc04Active.Text = "連續"
        CkBox_MdRtuFc04Log.Text = "紀錄"
        Lbl_MdRtuFc04RecordTimes.Text = "紀錄 次數"
        Lbl_MdRtuFc04SamplingSec.Text = "間隔 秒數"
        RdBtn_MdRtuFc04Up.Text = "最新置頂"
        RdBtn_MdRtuFc04Down.Text = "最新置底"
        CkBox_MdRtuFc04AutoSaveCsv.Text = "自動存檔"
        btn_MdRtuFc04SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc04ClearDgv.Text = "清除表格"

        '----Tab 05----
        Lbl_MdRtuFc05Station.Text = "站號"
        Lbl_MdRtuFc05Function.Text = "功能碼"
        Lbl_MdRtuFc05Address.Text = "位址"
        CkBox_MdRtuFc05Active.Text = "連續"
        CkBox_MdRtuFc05Log.Text = "紀錄"
        Lbl_MdRtuFc05RecordTimes.Text = "紀錄 次數"
        Lbl_MdRtuFc05SamplingSec.Text = "間隔 秒數"
        Btn_MdRtuFc05ClearDgv.Text = "清除表格"

        '----Tab 06----
        Lbl_MdRtuFc06Station.Text = "站號"
        Lbl_MdRtuFc06Function.Text = "功能碼"
        Lbl_MdRtuFc06Address.Text = "位址"
        Btn_MdRtuFc06Write.Text = "寫入"
        CkBox_MdRtuFc06Active.Text = "連續"
        CkBox_MdRtuFc06Log.Text = "紀錄"
        Lbl_MdRtuFc06RecordTimes.Text = "紀錄 次數"
        Lbl_MdRtuFc06SamplingSec.Text = "間隔 秒數"
        Btn_MdRtuFc06ClearDgv.Text = "清除表格"

        '----Tab 15----
        Lbl_MdRtuFc15Station.Text = "站號"
        Lbl_MdRtuFc15Function.Text = "功能碼"
        Lbl_MdRtuFc15Address.Text = "位址"
        Lbl_MdRtuFc15Qty.Text = "數量"
        Btn_MdRtuFc15Write.Text = "寫入"
        Btn_MdRtuFc15SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc15ClearDgv.Text = "清除表格"

        '----Tab 16----
        Lbl_MdRtuFc16Station.Text = "站號"
        Lbl_MdRtuFc16Function.Text = "功能碼"
        Lbl_MdRtuFc16Address.Text = "位址"
        Lbl_MdRtuFc16Qty.Text = "數量"
        Btn_MdRtuFc16Write.Text = "寫入"
        Btn_MdRtuFc16SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc16ClearDgv.Text = "清除表格"
    End Sub

    ''' <summary>
    ''' Mirrors the Chinese handler control for control. A control added to one handler must also be
    ''' added to the other, or it keeps the last language set.
    ''' </summary>
    Private Sub Btn_English_Click(sender As Object, e As EventArgs) Handles Btn_English.Click
        '----TabPage RTU communication setup
        Btn_OpenRtuCom.Text = "Open"
        Btn_CloseRtuCom.Text = "Close"
        GroupBox_RTUcomSetup.Text = ""
        Lbl_ComSelect.Text = "Com Port"
        lbl_baud.Text = "Baud"
        Lbl_DataBit.Text = "Data Bit"
        Lbl_ParityBit.Text = "Parity Bit"
        Lbl_StopBit.Text = "Stop Bit"
        ' The caption is split into three lines to fit the button's width.
        Btn_refresh_comport.Text = "Refresh" + vbCrLf + "Com" + vbCrLf + "port"

        '----Tab 01----
        Lbl_MdRtuFc01Station.Text = "Station"
        Lbl_MdRtuFc01Function.Text = "Code"
        Lbl_MdRtuFc01Address.Text = "Address"
        Lbl_MdRtuFc01Qty.Text = "Qty"
        Btn_MdRtuFc01Read.Text = "Read"
        CkBox_MdRtuFc01Active.Text = "Continuous"
        CkBox_MdRtuFc01Log.Text = "Record"
        Lbl_MdRtuFc01RecordTimes.Text = "Frequency"
        Lbl_MdRtuFc01SamplingSec.Text = "Interval Seconds"
        RdBtn_MdRtuFc01Up.Text = "Latest Top"
        RdBtn_MdRtuFc01Down.Text = "Latest Bottom"
        CkBox_MdRtuFc01AutoSaveCsv.Text = "Auto save file"
        Btn_MdRtuFc01SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc01ClearDgv.Text = "Clear Record"

        '----Tab 02----
        Lbl_MdRtuFc02Station.Text = "Station"
        Lbl_MdRtuFc02Function.Text = "Code"
        Lbl_MdRtuFc02Address.Text = "Address"
        Lbl_MdRtuFc02Qty.Text = "Qty"
        Btn_MdRtuFc02Read.Text = "Read"
        CkBox_MdRtuFc02Active.Text = "Continuous"
        CkBox_MdRtuFc02Log.Text = "Record"
        Lbl_MdRtuFc02RecordTimes.Text = "Frequency"
        Lbl_MdRtuFc02SamplingSec.Text = "Interval Seconds"
        RdBtn_MdRtuFc02Up.Text = "Latest Top"
        RdBtn_MdRtuFc02Down.Text = "Latest Bottom"
        CkBox_MdRtuFc02AutoSaveCsv.Text = "Auto save file"
        Btn_MdRtuFc02SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc02ClearDgv.Text = "Clear Record"

        '----Tab 03----
        Lbl_MdRtuFc03Station.Text = "Station"
        Lbl_MdRtuFc03Function.Text = "Code"
        Lbl_MdRtuFc03Address.Text = "Address"
        Lbl_MdRtuFc03Qty.Text = "Qty"
        Btn_MdRtuFc03Read.Text = "Read"
        CkBox_MdRtuFc03Active.Text = "Continuous"
        CkBox_MdRtuFc03Log.Text = "Record"
        Lbl_MdRtuFc03RecordTimes.Text = "Frequency"
        Lbl_MdRtuFc03SamplingSec.Text = "Interval Seconds"
        RdBtn_MdRtuFc03Up.Text = "Latest Top"
        RdBtn_MdRtuFc03Down.Text = "Latest Bottom"
        CkBox_MdRtuFc03AutoSaveCsv.Text = "Auto save file"
        Btn_MdRtuFc03SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc03ClearDgv.Text = "Clear Record"

        '----Tab 04----
        Lbl_MdRtuFc04Station.Text = "Station"
        Lbl_MdRtuFc04Function.Text = "Code"
        Lbl_MdRtuFc04Address.Text = "Address"
        Lbl_MdRtuFc04Qty.Text = "Qty"
        Btn_MdRtuFc04Read.Text = "Read"
        CkBox_MdRtuFc04Active.Text = "Continuous"
        CkBox_MdRtuFc04Log.Text = "Record"
        Lbl_MdRtuFc04RecordTimes.Text = "Frequency"
        Lbl_MdRtuFc04SamplingSec.Text = "Interval Seconds"
        RdBtn_MdRtuFc04Up.Text = "Latest Top"
        RdBtn_MdRtuFc04Down.Text = "Latest Bottom"
        CkBox_MdRtuFc04AutoSaveCsv.Text = "Auto save file"
        btn_MdRtuFc04SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc04ClearDgv.Text = "Clear Record"

        '----Tab 05----
        Lbl_MdRtuFc05Station.Text = "Station"
        Lbl_MdRtuFc05Function.Text = "Code"
        Lbl_MdRtuFc05Address.Text = "Address"
        CkBox_MdRtuFc05Active.Text = "Continuous"
        CkBox_MdRtuFc05Log.Text = "Record"
        Lbl_MdRtuFc05RecordTimes.Text = "Frequency"
        Lbl_MdRtuFc05SamplingSec.Text = "Interval Seconds"
        Btn_MdRtuFc05ClearDgv.Text = "Clear Record"

        '----Tab 06----
        Lbl_MdRtuFc06Station.Text = "Station"
        Lbl_MdRtuFc06Function.Text = "Code"
        Lbl_MdRtuFc06Address.Text = "Address"
        Btn_MdRtuFc06Write.Text = "Write"
        CkBox_MdRtuFc06Active.Text = "Continuous"
        CkBox_MdRtuFc06Log.Text = "Record"
        Lbl_MdRtuFc06RecordTimes.Text = "Frequency"
        Lbl_MdRtuFc06SamplingSec.Text = "Interval Seconds"
        Btn_MdRtuFc06ClearDgv.Text = "Clear Record"

        '----Tab 15----
        Lbl_MdRtuFc15Station.Text = "Station"
        Lbl_MdRtuFc15Function.Text = "Code"
        Lbl_MdRtuFc15Address.Text = "Address"
        Lbl_MdRtuFc15Qty.Text = "Qty"
        Btn_MdRtuFc15Write.Text = "Write"
        Btn_MdRtuFc15SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc15ClearDgv.Text = "Clear Record"

        '----Tab 16----
        Lbl_MdRtuFc16Station.Text = "Station"
        Lbl_MdRtuFc16Function.Text = "Code"
        Lbl_MdRtuFc16Address.Text = "Address"
        Lbl_MdRtuFc16Qty.Text = "Qty"
        Btn_MdRtuFc16Write.Text = "Write"
        Btn_MdRtuFc16SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc16ClearDgv.Text = "Clear Record"
    End Sub
#End Region

    ''' <summary>
    ''' Runs once per tab header whenever the tab strip repaints; WinForms raises DrawItem only when
    ''' the tab control is owner-drawn. It paints a filled rectangle and centred text, rotating the
    ''' drawing for tabs placed on the left or right side.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim tp As TabPage = TabControl1.TabPages(e.Index)
        Dim br As Rectangle = TabControl1.GetTabRect(e.Index)
        ' Unselected tabs get a light gray fill and black text. Both brushes are changed below for
        ' the selected tab.
        Dim sb As New SolidBrush(Color.LightGray)
        Dim tb As New SolidBrush(Color.Black)

        Dim sf As New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        ' State is a flag set, so And isolates the Selected bit without caring about focus or
        ' other flags.
        If (e.State And DrawItemState.Selected) <> 0 Then
            'Slightly larger
            sb.Color = Color.Yellow
            tb.Color = Color.Black
            ' Inflate grows each side by 2 pixels. A 100x20 tab at (10,0) becomes 104x24 at
            ' (8,-2), making the selected tab stand slightly proud of the others.
            br.Inflate(2, 2)
        End If

        ' Horizontal text would not fit a tall, narrow side tab, so the text is drawn rotated for
        ' Left and Right alignment only.
        If TabControl1.Alignment = TabAlignment.Left Or TabControl1.Alignment = TabAlignment.Right Then
            'change rotate text 
            Dim angle As Single = 90.0F
            ' Left tabs read bottom-to-top (270 degrees) and right tabs top-to-bottom (90
            ' degrees).
            If TabControl1.Alignment = TabAlignment.Left Then angle = 270.0F

            ' Integer division finds the tab centre. Point widens implicitly to PointF, and the
            ' origin is moved there so the rotation turns the drawing about the tab's middle.
            Dim ptF As PointF = New Point(br.Left + br.Width \ 2, br.Top + br.Height \ 2)
            e.Graphics.TranslateTransform(ptF.X, ptF.Y)
            e.Graphics.RotateTransform(angle)
            ' After rotation the axes are swapped, so the rectangle is rebuilt around the new
            ' origin with width and height exchanged. A tab at Left 0, Top 40, 24 wide and 80 tall
            ' gives a centre of (12,80) and the rectangle (-40,-12,80,24), letting the text run
            ' along the 80-pixel length.
            br = New Rectangle(-(br.Height \ 2), -(br.Width \ 2), br.Height, br.Width)
        End If

        e.Graphics.FillRectangle(sb, br)
        ' The StringFormat centres the text both ways inside the rectangle, rotated or not.
        e.Graphics.DrawString(tp.Text, e.Font, tb, br, sf)
        ' Clears the translate and rotate, so anything drawn afterwards on this Graphics uses
        ' normal coordinates again.
        e.Graphics.ResetTransform()

        ' The brushes and StringFormat are GDI+ objects created on every repaint. Disposing them
        ' here stops handles from piling up as tabs redraw.
        sb.Dispose()
        tb.Dispose()
        sf.Dispose()
    End Sub

End Class
