''' <summary>Form_01_ComPortAllmode01 (serial terminal) against the answering line /dev/ttyS80, which sends back what it gets.</summary>
Public Class Form_01_ComPortAllmode01Tests
    ''' <summary>
    ''' The answering line echoes each byte, so every test that opens the port checks its own send
    ''' in the receive boxes.
    ''' </summary>
    Private Const Port As String = "/dev/ttyS80"

    ''' <summary>Shows a new form and opens the line with the chosen encoding, as a user does.</summary>
    Private Shared Function Opened(Optional f As Form_01_ComPortAllmode01 = Nothing) As Form_01_ComPortAllmode01
        ' A caller may pass a form it set up first, such as with UTF-8 chosen, because the
        ' encoding must be chosen before the port opens. The enabled pin timer is taken as the
        ' sign that the open succeeded.
        If f Is Nothing Then f = New Form_01_ComPortAllmode01()
        f.Show()
        f.CmbCOM.SelectedItem = Port
        f.BtnOpenComport.PerformClick()
        Assert.True(f.Timer_PinDetectComportAllmode.Enabled)
        Return f
    End Function

    Private Shared Sub Expect(f As Form_01_ComPortAllmode01, hex As String)
        ' Receiving is asynchronous, so this waits on the hex box for the expected bytes with 3000
        ' as the limit, and the box's text becomes the failure message.
        Assert.True(Ui.PumpUntil(Function() f.TxtReceiveHex.Text.Contains(hex), 3000), f.TxtReceiveHex.Text)
    End Sub

    <Fact>
    Public Sub ListsThePorts()
        Ui.Run(Sub()
                   Dim f As New Form_01_ComPortAllmode01()
                   f.Show()
                   Assert.Contains(Port, f.CmbCOM.Items.Cast(Of String)())
                   f.Txt_PcHaveComPort.Clear()
                   f.Btn_Refresh_Comport.PerformClick()
                   ' Each listed port is followed by CRLF, so the match includes the line end,
                   ' which keeps the name from matching a longer one.
                   Assert.Contains(Port & vbCrLf, f.Txt_PcHaveComPort.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpensWithTheChosenEncodingAndCloses()
        Ui.Run(Sub()
                   Dim f As New Form_01_ComPortAllmode01()
                   f.rbn_UTF8.Checked = True
                   Opened(f)
                   ' Head and tail are emptied so only the text's bytes go out. The Chinese
                   ' characters and the degree sign come back whole only if sending and decoding
                   ' both use UTF-8.
                   f.TxtSend_Text_head.Text = ""
                   f.TxtSend_Text_tail.Text = ""
                   f.TxtSend_Text.Text = "溫度 25°C"
                   f.Btn_Send_Text.PerformClick()
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceive.Text.Contains("溫度 25°C"), 3000), f.TxtReceive.Text)
                   f.BtnCloseComport.PerformClick()
                   Assert.False(f.Timer_PinDetectComportAllmode.Enabled)
                   Assert.False(f.Timer_continue_send_allmode.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenAgainWhileOpenKeepsThePortWorking()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' The private RS232 property is read before the second click, so the final
                   ' check is on the same SerialPort object the first open created.
                   Dim port = CType(GetType(Form_01_ComPortAllmode01).GetProperty("RS232", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), IO.Ports.SerialPort)
                   Dim n = Ui.Messages.Count
                   f.BtnOpenComport.PerformClick() ' the port is already open: the form's error box
                   ' Skip(n).Single() requires exactly one new message since n was counted, and
                   ' that message must begin with Error.
                   Assert.StartsWith("Error", Ui.Messages.Skip(n).Single())
                   ' 4344 has no spaces and must still go out as the two bytes 0x43 and 0x44.
                   f.TxtSend_HEX.Text = "4344"
                   f.Btn_Send_Hex.PerformClick()
                   Expect(f, "43 44 ")
                   f.BtnCloseComport.PerformClick()
                   Assert.False(port.IsOpen) ' the close released the port the first click opened
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceivesAsHexAndTextWithCounterAutoClearAndClear()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TxtSend_HEX.Text = "41 42 0D"
                   f.Btn_Send_Hex.PerformClick()
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_ReceiveByte.Text = "3", 3000), f.TxtReceiveHex.Text)
                   ' The CR byte 0D shows as a dot in the text box, so the three bytes give AB.
                   ' there and a count of 3.
                   Assert.Equal("41 42 0D ", f.TxtReceiveHex.Text)
                   Assert.Equal("AB.", f.TxtReceive.Text)
                   ' With the limit at 4, resending 41 42 0D reaches it at the fourth byte overall
                   ' (3 already shown plus the new 41). The test expects the boxes cleared there,
                   ' which leaves 42 0D and a count of 2.
                   f.NumericUpDown_allmode_ClearReceive_Length.Value = 4
                   f.Btn_Send_Hex.PerformClick()
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_ReceiveByte.Text = "2", 3000), f.TxtReceiveHex.Text)
                   Assert.Equal("42 0D ", f.TxtReceiveHex.Text)
                   f.Btn_ClearReceive.PerformClick()
                   Assert.Equal("", f.TxtReceive.Text & f.TxtReceiveHex.Text)
                   Assert.Equal("0", f.Lbl_ReceiveByte.Text)
                   f.BtnCloseComport.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SendsTextBetweenHexHeadAndTail()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TxtSend_Text_head.Text = "02"
                   f.TxtSend_Text.Text = "AB"
                   f.TxtSend_Text_tail.Text = "0D0A"
                   f.Btn_Send_Text.PerformClick()
                   ' Head 02 and tail 0D0A are hex, and the text AB becomes 41 42, so the line
                   ' echoes 02 41 42 0D 0A.
                   Expect(f, "02 41 42 0D 0A ")
                   f.BtnCloseComport.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SendsModbusAsciiWithItsLrc()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Btn_SendModbusAscii_allmode.PerformClick()
                   ' The LRC is the two's complement of the byte sum: 01+03+00+01+00+01 = 06, and
                   ' 0x100 − 0x06 = 0xFA.
                   Assert.Equal("FA", f.Label_num3_allmode.Text)
                   ' CRLF breaks in the box are ignored, and the frame must end with two dots, the
                   ' CR and LF that follow the LRC.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceive.Text.Replace(vbCrLf, "").Contains(":010300010001FA.."), 3000), f.TxtReceive.Text)
                   f.BtnCloseComport.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SendsModbusRtuWithItsCrcAndLogsIt()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TabControl1.SelectedTab = f.RTU_Monitor
                   f.Btn_SendModbusRTU_allmode.PerformClick()
                   ' Modbus RTU sends the CRC low byte first, so D5 CA follows the six data bytes.
                   ' The monitor logs the same frame as one hex string and counts one row.
                   Expect(f, "01 03 00 01 00 01 D5 CA ")
                   Assert.EndsWith("   010300010001D5CA" & vbCrLf, f.Txt_sendlog.Text)
                   Assert.Equal("1", f.Lbl_RTU_rows.Text)
                   f.Btn_Clear_Monitor.PerformClick()
                   Assert.Equal("", f.Txt_sendlog.Text)
                   Assert.Equal("0", f.Lbl_RTU_rows.Text)
                   f.TabControl1.SelectedTab = f.TabPage_ComportAllMode
                   f.BtnCloseComport.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub RepeatsTheSendOnTheTimer()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Each 100 tick resends 55. The test waits for at least three echoed bytes and
                   ' checks only the start, since more ticks may land before the close.
                   f.NumericUpDown_continue_time_allmode.Value = 100
                   f.TxtSend_HEX.Text = "55"
                   f.CheckBox_continue_SendHEX_allmode.Checked = True
                   Assert.True(Ui.PumpUntil(Function() Val(f.Lbl_ReceiveByte.Text) >= 3, 5000))
                   Assert.StartsWith("55 55 55 ", f.TxtReceiveHex.Text)
                   f.BtnCloseComport.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatesCrcAndLrc()
        Ui.Run(Sub()
                   Dim f As New Form_01_ComPortAllmode01()
                   f.Show()
                   f.TabControl1.SelectedTab = f.RTU_Monitor
                   f.Text_send_modbusRTU_allmode.Text = "010300000014"
                   f.Button_CRC_cal_allmode.PerformClick()
                   ' The two CRC labels must read 45 C5, the same pair Calccrc16Sum appends to
                   ' 010300000014 in CrcAndLrcRulesOnKnownFrames.
                   Assert.Equal("45 C5", f.Label_CRC_16_H_contrary_allmode.Text & " " & f.Label_CRC_16_L_contrary_allmode.Text)
                   f.TabControl1.SelectedTab = f.TabPage_ComportAllMode
                   f.TextBox_send_ModbusAscii_allmode.Text = ":010300000014"
                   f.Button_LRC_cal_allmode.PerformClick()
                   ' For 01 03 00 00 00 14 the byte sum is 0x18, and 0x100 − 0x18 = 0xE8.
                   Assert.Equal("E8", f.Label_num3_allmode.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TogglesDtrAndRtsAndShowsTheInputLines()
        Ui.Run(Sub()
                   Dim f As New Form_01_ComPortAllmode01()
                   f.Show()
                   Dim n = Ui.Messages.Count
                   ' No port is open yet, so the test expects exactly one error message from the
                   ' DTR click.
                   f.BtnDTR.PerformClick()
                   Assert.StartsWith("Error", Ui.Messages.Skip(n).Single())
                   Opened(f)
                   ' The starting DTR state is read from the shown image, so the check after one
                   ' click holds from either state.
                   Dim dtrOn = f.PicDTR.Image Is f.PicONN.Image
                   f.BtnDTR.PerformClick()
                   f.BtnRTS.PerformClick()
                   Assert.Same(If(dtrOn, f.PicOFFF.Image, f.PicONN.Image), f.PicDTR.Image)
                   ' The line loops DTR back to DSR and CD, RTS to CTS.
                   Assert.True(Ui.PumpUntil(Function() f.PicDSR.Image Is f.PicDTR.Image AndAlso f.PicDCD.Image Is f.PicDTR.Image AndAlso f.PicCTS.Image Is f.PicRTS.Image, 3000))
                   f.BtnCloseComport.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowsTheAsciiTable()
        Ui.Run(Sub()
                   Dim f As New Form_01_ComPortAllmode01()
                   f.Show()
                   ' Only the 128 filled rows are counted; the grid's placeholder new row is left
                   ' out.
                   Assert.Equal(128, f.Dgv_Ascii_Table.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                   ' Row 65 holds decimal 65, hex 41 and the character A, so the row index equals
                   ' the code.
                   Assert.Equal({"65", "41", "A"}, f.Dgv_Ascii_Table.Rows(65).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))
                   ' Column 2 holds the printed name, which for code 13 is CR rather than the
                   ' control character itself.
                   Assert.Equal("CR", f.Dgv_Ascii_Table(2, 13).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowsComPortInformation()
        Ui.Run(Sub()
                   Dim f As New Form_01_ComPortAllmode01()
                   f.Show()
                   f.TabControl1.SelectedTab = f.TabPage1
                   f.Button1.PerformClick()
                   Assert.Contains("COM Port: 81" & vbCrLf, f.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SwitchesLanguageAndHidesOnClose()
        Ui.Run(Sub()
                   Dim f As New Form_01_ComPortAllmode01()
                   f.Show()
                   f.Btn_Chinese.PerformClick()
                   Assert.Equal("接收區", f.GroupBox_allmode_Receive.Text)
                   f.Btn_English.PerformClick()
                   Assert.Equal("Receiving area", f.GroupBox_allmode_Receive.Text)
                   ' Closing only hides this form, so it is not disposed and stays usable.
                   f.Close()
                   Assert.False(f.Visible)
                   Assert.False(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub CrcAndLrcRulesOnKnownFrames()
        ' These shared functions run without a form or a port. Calccrc16Sum returns its input with
        ' four CRC hex digits appended.
        Assert.Equal("010300000014" & "45C5", Form_21_PanasonicPlc.Calccrc16Sum("010300000014"))
        Assert.Equal("0103BD1E" & "0080", Form_21_PanasonicPlc.Calccrc16Sum("0103BD1E"))
        Assert.Equal("FA", Form_21_PanasonicPlc.Calclrc16Sum(":010300010001"))
        ' FF + 01 = 0x100, whose low byte is 00, and the two's complement of 00 is 00, so an
        ' overflowing sum wraps to zero.
        Assert.Equal("00", Form_21_PanasonicPlc.Calclrc16Sum(":FF01"))
        ' HexBytes reads space-separated pairs: 02 41 0D gives 2, 0x41 and 0x0D.
        Assert.Equal(New Byte() {2, &H41, &HD}, Form_21_PanasonicPlc.HexBytes("02 41 0D"))
    End Sub
End Class
