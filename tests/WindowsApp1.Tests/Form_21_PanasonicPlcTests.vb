''' <summary>
''' Form_21_PanasonicPlc (serial terminal; its launcher is hidden, so it is opened directly) against the answering
''' line /dev/ttyS80, which sends back what it gets. The send groups are hidden by design: Click shows them.
''' </summary>
Public Class Form_21_PanasonicPlcTests
    Private Const Port As String = "/dev/ttyS80"

    Private Shared Function Opened() As Form_21_PanasonicPlc
        ' Each test builds its own instance, so no port state carries over between them.
        Dim f As New Form_21_PanasonicPlc()
        f.Show()
        f.CmbCOM.SelectedItem = Port
        f.BtnOpenComport.PerformClick()
        ' A successful open arms the timer that polls the line states.
        Assert.True(f.Timer_PinDetectComportAllmode.Enabled)
        Return f
    End Function

    ''' <summary>Brings the button's tab pages to the front and shows its hidden groups, then clicks it.</summary>
    Private Shared Sub Click(b As Button)
        ' Unlike the FX tests, every ancestor up to, but not including, the form is made visible,
        ' the button included, and each tab page is selected.
        Dim c As Control = b
        While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = c Else c.Visible = True
            c = c.Parent
        End While
        b.PerformClick()
    End Sub

    Private Shared Sub Expect(f As Form_21_PanasonicPlc, hex As String)
        ' Line breaks are removed first, so a frame can be found even after the receive box has
        ' wrapped it. The box text is the failure message.
        Assert.True(Ui.PumpUntil(Function() f.TxtReceiveHex.Text.Replace(vbCrLf, "").Contains(hex), 3000), f.TxtReceiveHex.Text)
    End Sub

    <Fact>
    Public Sub ListsPortsOpensAndCloses()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Opening leaves the form on 9600 baud, 8 data bits, odd parity and one stop
                   ' bit.
                   Assert.Equal({"9600", "8", "Odd", "One"}, {f.CmbBaud.Text, f.CmbDataBit.Text, f.CmbParity.Text, f.CmbStopBit.Text})
                   ' The box is cleared first, so only the refresh can put the port name, followed
                   ' by CR LF, back in it.
                   f.Txt_PcHaveComPort.Clear()
                   Click(f.Btn_refresh_comport)
                   Assert.Contains(Port & vbCrLf, f.Txt_PcHaveComPort.Text)
                   Click(f.BtnCloseComport)
                   Assert.False(f.Timer_PinDetectComportAllmode.Enabled)
                   Assert.False(f.TabControl_FX.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SendsHexAndReceivesWithCounterAndClear()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TxtSend_HEX.Text = "41420D"
                   Click(f.BtnSend_Hex)
                   Expect(f, "41 42 0D ")
                   ' Each echoed byte appears in the text box; the third byte shows as a dot.
                   Assert.Equal("AB.", f.TxtReceive.Text)
                   ' The byte counter counts the three bytes received.
                   Assert.Equal("3", f.Lbl_ReceiveByte.Text)
                   Click(f.BtnClearReceive)
                   ' Clearing resets the counter and empties the hex box.
                   Assert.Equal("0", f.Lbl_ReceiveByte.Text)
                   Assert.Equal("", f.TxtReceiveHex.Text)
                   Click(f.BtnCloseComport)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenAgainWhileOpenKeepsThePortWorking()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Dim n = Ui.Messages.Count
                   f.BtnOpenComport.PerformClick()
                   ' Unlike Form_08, a second open on this form raises no Error message, and the
                   ' port keeps working.
                   Assert.DoesNotContain(Ui.Messages.Skip(n), Function(m) m.StartsWith("Error"))
                   f.TxtSend_HEX.Text = "4344"
                   Click(f.BtnSend_Hex)
                   Expect(f, "43 44 ")
                   Click(f.BtnCloseComport)
               End Sub)
    End Sub

    <Fact>
    Public Sub SendsTextFrameWithItsChecksum()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Click(f.BtnSend_Text)
                   ' The checksum for the default text frame is filled before the echo is checked.
                   Assert.Equal("74", f.Txt_checksum.Text)
                   Expect(f, "02 30 31 30 46 36 30 34 03 37 34 ")
                   Click(f.BtnCloseComport)
               End Sub)
    End Sub

    <Fact>
    Public Sub SendsModbusRtuAndAsciiFrames()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Click(f.Button_SendModbusRTU_allmode)
                   ' The RTU frame goes out with its CRC bytes, 45 then C5, appended.
                   Expect(f, "01 03 00 00 00 14 45 C5 ")
                   Click(f.BtnClearReceive)
                   Click(f.Button_SendModbusAscii_allmode)
                   ' The echoed ASCII frame must match exactly, with its last two bytes shown as
                   ' dots.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceive.Text.Replace(vbCrLf, "") = ":010300010001FA..", 3000), f.TxtReceive.Text)
                   Click(f.BtnCloseComport)
               End Sub)
    End Sub

    <Fact>
    Public Sub RepeatsTheSendOnTheTimer()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TxtSend_HEX.Text = "55"
                   ' With a 100 ms interval, checking the box repeats the hex send, and three
                   ' echoes must arrive within 3 s.
                   f.NumericUpDown_continue_time_allmode.Value = 100
                   f.CheckBox_continue_SendHEX_allmode.Checked = True
                   Expect(f, "55 55 55 ")
                   Click(f.BtnCloseComport)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatesCrcAndLrc()
        Ui.Run(Sub()
                   Dim f As New Form_21_PanasonicPlc()
                   f.Show()
                   ' No port is opened here: the calculators work on their default inputs alone.
                   Click(f.Button_CRC_cal_allmode)
                   ' The ok label is the input followed by the high and then the low CRC byte.
                   Assert.Equal({"45", "C5", "01030000001445C5"}, {f.Label_CRC_16_H_contrary_allmode.Text, f.Label_CRC_16_L_contrary_allmode.Text, f.Label_crc_ok_allmode.Text})
                   Click(f.Button_LRC_cal_allmode)
                   Assert.Equal(":010300010001FA", f.Label_LRC_ok_allmode.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TogglesDtrAndRtsAndShowsTheInputLines()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' DTR's state is read first, so the check holds whichever state it starts in:
                   ' one click flips it.
                   Dim dtrOn = f.PicDTR.Image Is f.PicONN.Image
                   Click(f.BtnDTR)
                   Click(f.BtnRTS)
                   Assert.Same(If(dtrOn, f.PicOFFF.Image, f.PicONN.Image), f.PicDTR.Image)
                   ' The line loops DTR back to DSR and CD, RTS to CTS.
                   Assert.True(Ui.PumpUntil(Function() f.PicDSR.Image Is f.PicDTR.Image AndAlso f.PicDCD.Image Is f.PicDTR.Image AndAlso f.PicCTS.Image Is f.PicRTS.Image, 3000))
                   Click(f.BtnCloseComport)
               End Sub)
    End Sub

    <Fact>
    Public Sub HidesOnClose()
        Ui.Run(Sub()
                   Dim f As New Form_21_PanasonicPlc()
                   f.Show()
                   ' Close only hides this form, which leaves it undisposed and able to be shown
                   ' again.
                   f.Close()
                   Assert.False(f.Visible)
                   Assert.False(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub FxChecksumRuleOnKnownFrames()
        ' The checksum function is shared, so it is checked without a form. 010F604 gives 74 and
        ' 00 gives 63.
        Assert.Equal("74", Form_21_PanasonicPlc.Mitsubishi_FX_checkSum("010F604"))
        Assert.Equal("63", Form_21_PanasonicPlc.Mitsubishi_FX_checkSum("00"))
    End Sub
End Class
