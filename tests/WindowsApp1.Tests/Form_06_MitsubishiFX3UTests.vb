''' <summary>Form_06 (FX3U programming port) against the FX3U stand-in on /dev/ttyS83.</summary>
Public Class Form_06_MitsubishiFX3UTests
    ''' <summary>
    ''' The serial device opened by every test except the answering-line one, which switches to
    ''' another device.
    ''' </summary>
    Private Const Port As String = "/dev/ttyS83"

    Private Shared Function Opened() As Form_06_MitsubishiFX3U
        ' This is the My.Forms default instance, so all tests act on the same form and on whatever
        ' port state came before.
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_06_MitsubishiFX3U
        f.Show()
        ' TabControl1 sits on a page of an outer TabControl, and Visible reads False while any
        ' parent is hidden. Selecting that page first lets Visible serve as the port-open flag.
        Dim page = CType(f.TabControl1.Parent, TabPage)
        CType(page.Parent, TabControl).SelectedTab = page
        ' The open click is made only when the port is closed; clicking open on an open port
        ' raises the form's error box, as a later test shows.
        If Not f.TabControl1.Visible Then
            f.CmbCOM.SelectedItem = Port
            f.BtnOpenComport.PerformClick()
        End If
        Return f
    End Function

    ''' <summary>Brings the button's tab page to the front and clicks it, as a user does.</summary>
    Private Shared Sub Click(b As Button)
        Dim p As Control = b
        While p IsNot Nothing
            ' Each enclosing tab page is selected, walking from the button outward.
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = p
            ' Hidden group boxes are shown, since PerformClick raises Click only when the button
            ' can be selected, and that needs its parents visible.
            If TypeOf p Is GroupBox Then p.Visible = True
            p = p.Parent
        End While
        b.PerformClick()
    End Sub

    ''' <summary>Clicks a read button and waits until the reply is decoded (the read count in row 0 changes, the timers rest).</summary>
    Private Shared Sub Read(b As Button, grid As DataGridView)
        ' The row-0 header holds the read count, so a change from this value marks a newly decoded
        ' reply.
        Dim before = grid.Rows(0).HeaderCell.Value
        Click(b)
        Dim f = CType(grid.FindForm(), Form_06_MitsubishiFX3U)
        ' The wait ends only when the count has changed and all three receive timers are off. On
        ' failure the message carries the button name and the raw reply.
        Assert.True(Ui.PumpUntil(Function() Not Equals(grid.Rows(0).HeaderCell.Value, before) AndAlso Not (f.Timer_all_Receive.Enabled Or f.Timer_T_Contact.Enabled Or f.Timer_C_Contact.Enabled), 3000), b.Name & " " & f.TxtReceive_2.Text)
    End Sub

    <Fact>
    Public Sub OpenAndCloseThePort()
        Ui.Run(Sub()
                   ' Only entries added after this point count toward the final check.
                   Dim n = Ui.Messages.Count
                   Dim f = Opened()
                   ' The port settings must read 9600 baud, 7 data bits, even parity and one stop
                   ' bit.
                   Assert.Equal("9600 7 Even One", String.Join(" ", f.CmbBaud.Text, f.CmbDataBit.Text, f.CmbParity.Text, f.CmbStopBit.Text))
                   Assert.True(f.TabControl1.Visible)
                   Read(f.Btn_FX3UReadD, f.Dgv_FX3UReadD) ' then the receive worker waits on the idle line
                   f.BtnCloseComport.PerformClick()
                   Assert.False(f.TabControl1.Visible)
                   ' Gives the closed port time to settle before reopening.
                   Ui.Pump(300)
                   Read(Opened().Btn_FX3UReadD, f.Dgv_FX3UReadD) ' reopened, it reads again
                   f.Close() ' closes the port too, and hides the form
                   Ui.Pump(300)
                   Assert.Empty(Ui.Messages.Skip(n)) ' each Close ended the waiting reader quietly
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteDAndRThenReadThemBack()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.RdBtn_FX3USetD_1wordDec.Checked = True
                   f.NmrUD_FX3USetDAddress.Value = 100
                   f.NmrUD_FX3USetDValue1Word.Value = 300
                   Click(f.Btn_FX3USetD)
                   Ui.Pump(300)
                   ' The frame ends in byte count 02 and 300 = 0x012C as "2C01", low byte first.
                   Assert.Equal("E1040C8022C01", f.Txt_send_DD.Text)
                   f.RdBtn_FX3USetR_2wordDec.Checked = True
                   f.NmrUD_FX3USetRAddress.Value = 2
                   f.NmrUD_FX3USetRValue2Word.Value = -2
                   Click(f.Btn_FX3U_Set_Rword)
                   Ui.Pump(300)
                   ' As 32 bits, -2 is FFFFFFFE, sent low byte first as FEFFFFFF after byte count
                   ' 04.
                   Assert.Equal("E16000404FEFFFFFF", f.Txt_send_RWord.Text)
                   f.NmrUD_FX3UReadD_Address.Value = 100
                   Read(f.Btn_FX3UReadD, f.Dgv_FX3UReadD)
                   Assert.Equal("E0040C83C", f.Txt_send_DD.Text)
                   ' Column 1 holds the address label and column 2 the one-word value as text.
                   Assert.Equal("D  100", f.Dgv_FX3UReadD(1, 1).Value)
                   Assert.Equal("300", f.Dgv_FX3UReadD(2, 1).Value)
                   f.NmrUD_FX3U_Address_RWord.Value = 2
                   Read(f.Btn_FX3U_Read_RWord, f.Dgv_FX3UReadRWord)
                   Assert.Equal("R  2", f.Dgv_FX3UReadRWord(1, 1).Value)
                   ' In the R grid, column 3 holds the two-word value as a signed number, here -2.
                   Assert.Equal(-2, f.Dgv_FX3UReadRWord(3, 1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetMOnAndOffThenReadM()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.NmrUD_FX3USetMAddress.Value = 100
                   Click(f.Btn_FX3U_SetM_ON)
                   Ui.Pump(300)
                   ' The ON click leaves its frame and checksum in these boxes.
                   Assert.Equal("E76440", f.Txt_FX3UReadM_send.Text)
                   Assert.Equal("4D", f.Txt_FX3UReadM_CheckSum.Text)
                   ' Changing the start address relabels the grid before any read: with the block
                   ' starting at 96, M100 sits in column 5.
                   f.NmrUD_FX3UReadM_Address.Value = 96
                   Assert.Equal(" M  100", f.Dgv_FX3UReadM(5, 0).Value)
                   Read(f.Btn_FX3UReadM, f.Dgv_FX3UReadM)
                   Assert.Equal("ON", f.Dgv_FX3UReadM(5, 1).Value)
                   Click(f.Btn_FX3U_SetM_OFF)
                   Ui.Pump(300)
                   Read(f.Btn_FX3UReadM, f.Dgv_FX3UReadM)
                   Assert.Equal("OFF", f.Dgv_FX3UReadM(5, 1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadsEveryOtherAreaIntoItsGrid()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' The third item of each tuple is the row-1 column checked for a bit state.
                   For Each r In {(f.Btn_FX3UReadX, f.Dgv_FX3UReadX, 9), (f.Btn_FX3UReadY, f.Dgv_FX3UReadY, 9), (f.Btn_FX3UReadSM, f.Dgv_FX3UReadSM, 9),
                                  (f.Btn_FX3UReadTbit, f.Dgv_FX3UReadTbit, 2), (f.Btn_FX3UReadCbit, f.Dgv_FX3UReadCbit, 2)}
                       Read(r.Item1, r.Item2)
                       Assert.Contains(r.Item2(r.Item3, 1).Value, {"ON", "OFF"})
                   Next
                   For Each r In {(f.Btn_FX3UReadTEV, f.Dgv_FX3UReadTEV), (f.Btn_FX3UReadCEV, f.Dgv_FX3UReadCEV), (f.Btn_FX3UReadCCEV, f.Dgv_FX3UReadCCEV), (f.Btn_FX3UReadSD, f.Dgv_FX3UReadSD)}
                       Read(r.Item1, r.Item2)
                       ' CInt throws on non-numeric text, so this fails unless the value converts
                       ' to an integer.
                       Assert.IsType(Of Integer)(CInt(r.Item2(2, 1).Value))
                   Next
                   Assert.Equal("E008000FE", f.Txt_FX3UReadSD_send.Text)
                   ' These rows are labelled by the grid layout alone.
                   Assert.Equal("C  255", f.Dgv_FX3UReadCCEV(1, 56).Value)
                   Assert.Equal("D  8511", f.Dgv_FX3UReadSD(1, 512).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ActiveBoxReadsAgainUntilUnticked()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' One read first, so the read count exists before sampling starts.
                   Click(f.Btn_FX3UReadD)
                   f.NmrUD_FX3UReadD_SamplingSec.Value = 1
                   f.CheckBox_FX3UReadD_Active.Checked = True
                   ' A count of 3 or more within 5 seconds shows repeated reads at the 1-second
                   ' interval.
                   Assert.True(Ui.PumpUntil(Function() Val(f.Dgv_FX3UReadD.Rows(0).HeaderCell.Value) >= 3, 5000))
                   f.CheckBox_FX3UReadD_Active.Checked = False
                   ' Unticking must stop the send timer at once.
                   Assert.False(f.Timer_all_send.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalSendsFramedTextAndHexAndShowsTheReply()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TxtSend_Text.Text = "E00400004"
                   Click(f.BtnSend_Text)
                   ' "E00400004" gets checksum D0, the same value the known-frames test checks.
                   Assert.Equal("D0", f.Txt_checksum.Text)
                   ' The wait accepts twelve characters with a literal "." first and tenth.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceive_2.Text Like ".????????.??", 2000))
                   Click(f.BtnClearReceive)
                   f.TxtSend_HEX.Text = "05"
                   Click(f.BtnSend_Hex)
                   ' Sending 05 has to bring back 06, shown as hex with a trailing space.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceiveHex.Text = "06 ", 2000))
                   f.TxtSend_HEX.Text = "ZZ"
                   Dim n = Ui.Messages.Count
                   Click(f.BtnSend_Hex)
                   ' Invalid hex produces exactly one entry, and it starts with "Error".
                   Assert.StartsWith("Error", Ui.Messages.Skip(n).Single())
                   f.TextBox_send_ModbusAscii_allmode.Text = "" ' an empty Modbus ASCII box: a message, not an end of the program
                   Click(f.Button_SendModbusAscii_allmode)
                   ' Both the hex error and the empty-box message are counted, giving n + 2.
                   Assert.Equal(n + 2, Ui.Messages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalOpenAgainWhileOpenKeepsThePortWorking()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.BtnCloseComport.PerformClick()
                   Ui.Pump(300)
                   f.CmbCOM.SelectedItem = "/dev/ttyS80" ' the answering line, which sends back what it gets
                   f.BtnOpenComport.PerformClick()
                   ' Reads the non-public RS232 property through reflection, to keep the
                   ' SerialPort object created by the first open click.
                   Dim port = CType(GetType(Form_06_MitsubishiFX3U).GetProperty("RS232", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), IO.Ports.SerialPort)
                   Dim n = Ui.Messages.Count
                   f.BtnOpenComport.PerformClick() ' the port is already open: the form's error box
                   Assert.StartsWith("Error", Ui.Messages.Skip(n).Single())
                   Click(f.BtnClearReceive)
                   f.TxtSend_HEX.Text = "4344"
                   Click(f.BtnSend_Hex)
                   ' The answering line sends back "43 44 ", which shows the port still works
                   ' after the second open click.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceiveHex.Text = "43 44 ", 2000), f.TxtReceiveHex.Text)
                   Click(f.BtnClearReceive)
                   Click(f.BtnCloseComport)
                   Assert.False(port.IsOpen) ' the close released the port the first click opened
                   Ui.Pump(300)
               End Sub)
    End Sub

    <Fact>
    Public Sub CrcAndLrcCalculatorsAndPinLamps()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Text_send_modbusRTU_allmode.Text = "010300000014"
                   Click(f.Button_CRC_cal_allmode)
                   ' For 010300000014 the labels must show 45 and C5, and the frame with 45C5
                   ' appended.
                   Assert.Equal("45 C5 01030000001445C5", String.Join(" ", f.Label_CRC_16_H_contrary_allmode.Text, f.Label_CRC_16_L_contrary_allmode.Text, f.Label_crc_ok_allmode.Text))
                   f.TextBox_send_ModbusAscii_allmode.Text = ":010300010001"
                   Click(f.Button_LRC_cal_allmode)
                   ' The bytes 01 03 00 01 00 01 sum to 6, and the two's complement of 6 is FA,
                   ' which is appended.
                   Assert.Equal(":010300010001FA", f.Label_LRC_ok_allmode.Text)
                   Click(f.BtnDTR)
                   ' The wait ends when the DSR picture holds the same Image object as PicONN.
                   Assert.True(Ui.PumpUntil(Function() f.PicDSR.Image Is f.PicONN.Image, 2000))
               End Sub)
    End Sub

    <Fact>
    Public Sub FxChecksumOnKnownFrames()
        ' Every expected value is the low byte of the character codes plus 03. For "0100004", five
        ' 0x30s plus 0x31 and 0x34 make 0x155; adding 0x03 gives 0x158, so "58".
        Assert.Equal("D0", Form_21_PanasonicPlc.Mitsubishi_FX_checkSum("E00400004"))
        Assert.Equal("C0", Form_21_PanasonicPlc.Mitsubishi_FX_checkSum("E1040C8022C01"))
        Assert.Equal("58", Form_21_PanasonicPlc.Mitsubishi_FX_checkSum("0100004"))
        Assert.Equal("92", Form_21_PanasonicPlc.Mitsubishi_FX_checkSum("34120500"))
    End Sub
End Class
