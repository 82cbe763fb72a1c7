Imports System.IO

''' <summary>
''' Form_05's jobs against the Modbus TCP stand-in on 127.0.0.1:502, then its frame rules.
''' </summary>
Public Class Form_05_ModbusTcp01Tests
    ''' <summary>
    ''' One form is shared by every test in the class and created on first use, so each test
    ''' inherits the connection, the selected tab and the field values the previous test left.
    ''' </summary>
    Private Shared F As Form_05_ModbusTcp01

    ''' <summary>Shows the form once, connects it when it is not connected and brings up a tab.</summary>
    Private Shared Function Connected(Optional page As String = Nothing) As Form_05_ModbusTcp01
        ' The form is created and shown only on the first call; later calls reuse it.
        If F Is Nothing Then F = New Form_05_ModbusTcp01() : F.Show()
        ' The visibility of TabControl1 serves as the connected flag: connecting shows it and
        ' disconnecting hides it, as ConnectAndDisconnect asserts. The IP, the port and the
        ' connect click are applied only while it is hidden.
        If Not F.TabControl1.Visible Then
            F.Txt_MdTcpIP.Text = "127.0.0.1"
            F.Txt_MdTcpSlavePort.Text = "502"
            F.Btn_ConnectMdTcpSlave.PerformClick()
        End If
        ' Tabs are selected by page name, so the function-code page is in front before its
        ' controls are driven; passing Nothing leaves the current tab as it is.
        If page IsNot Nothing Then F.TabControl1.SelectTab(page)
        Return F
    End Function

    ''' <summary>
    ''' Drops the fixed label prefix so only the count is left; for example, a label whose text is
    ''' the prefix followed by 2 yields "2".
    ''' </summary>
    Private Shared Function Count(lbl As Label) As String
        Return lbl.Text.Replace("目前次數:　", "")
    End Function

    <Fact>
    Public Sub ConnectAndDisconnect()
        Ui.Run(Sub()
            Dim f = Connected()
            Assert.True(f.TabControl1.Visible)
            ' Right after the connect click the status text is exactly "connecting", while after a
            ' disconnect it only has to contain "Not connected".
            Assert.Equal("connecting", f.Lbl_connection_status.Text)
            f.Btn_DisConnectMdTcpSlave.PerformClick()
            Assert.False(f.TabControl1.Visible)
            Assert.Contains("Not connected", f.Lbl_connection_status.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc05CoilOnOffShowsInFc01Read()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc05")
            f.NmrUD_MdTcpFc05Address.Value = 3
            f.Btn_MdTcpFc05On.PerformClick()
            ' Reply bytes: transaction 00 01, protocol 00 00, length 00 06, unit 01, function 05,
            ' coil address 00 03, and FF 00 for ON. The Off click below expects 00 00 in that last
            ' place.
            Assert.Equal("00 01 00 00 00 06 01 05 00 03 FF 00 ", f.Txt_MdTcpFc05ReceiveMsg.Text)
            f.TabControl1.SelectTab("TabPageTcpFc01")
            f.NmrUD_MdTcpFc01Address.Value = 0
            f.NmrUD_MdTcpFc01Qty.Value = 8
            f.Btn_MdTcpFc01Read.PerformClick()
            ' The grid indexer is (column, row); cell (1, 5) is where this read of coils 0 to 7 is
            ' expected to show coil 3 as "ON".
            Assert.Equal("ON", f.Dgv_MdTcpFc01_straight(1, 5).Value)
            f.TabControl1.SelectTab("TabPageTcpFc05")
            f.Btn_MdTcpFc05Off.PerformClick()
            Assert.Equal("00 01 00 00 00 06 01 05 00 03 00 00 ", f.Txt_MdTcpFc05ReceiveMsg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc06OneAndTwoWordWritesReadBackWithFc03()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc06")
            f.NmrUD_MdTcpFc06Address.Value = 10
            f.RdBtn_MdTcpFc06_1wordDec.Checked = True
            ' As a 16-bit word, -2 is FFFE, so the echoed reply ends in FF FE after address 00 0A
            ' (10).
            f.NmrUD_MdTcpFc06SetDecValue1word.Value = -2
            f.Btn_MdTcpFc06Write.PerformClick()
            Assert.Equal("00 01 00 00 00 06 01 06 00 0A FF FE ", f.Txt_MdTcpFc06ReceiveMsg.Text)
            ' In two-word mode the write goes out as function 10 (write multiple). The reply
            ' therefore echoes start 00 0C (12) and quantity 00 02 rather than a value.
            f.RdBtn_MdTcpFc06_2wordDec.Checked = True
            f.NmrUD_MdTcpFc06Address.Value = 12
            ' 100000 is 0x000186A0, so register 12 gets 86A0 and register 13 gets 0001.
            f.NmrUD_MdTcpFc06SetDecValue2word.Value = 100000
            f.Btn_MdTcpFc06Write.PerformClick()
            Assert.Equal("00 01 00 00 00 06 01 10 00 0C 00 02 ", f.Txt_MdTcpFc06ReceiveMsg.Text)
            f.TabControl1.SelectTab("TabPageTcpFc03")
            f.NmrUD_MdTcpFc03Address.Value = 10
            f.NmrUD_MdTcpFc03Qty.Value = 4
            ' Reading 4 registers from 10 gives length 0B (11 = unit, function, byte count and 8
            ' data bytes) and byte count 08.
            f.Btn_MdTcpFc03Read.PerformClick()
            ' Register 10 = -2; 12 and 13 hold 100000 = 0001 86A0, low word first.
            Assert.StartsWith("00 01 00 00 00 0B 01 03 08 FF FE ", f.Txt_MdTcpFc03ReceiveMsg.Text)
            Assert.EndsWith(" 86 A0 00 01 ", f.Txt_MdTcpFc03ReceiveMsg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc03OddQuantityLastPairTakesNoOldRegister()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc06")
            f.RdBtn_MdTcpFc06_1wordDec.Checked = True
            f.NmrUD_MdTcpFc06Address.Value = 52
            ' Register 52 gets 7 and register 53 gets 1. Pairing 52 with 53, low word first, would
            ' give 1 × 65536 + 7 = 65543, not 7.
            f.NmrUD_MdTcpFc06SetDecValue1word.Value = 7
            f.Btn_MdTcpFc06Write.PerformClick()
            f.NmrUD_MdTcpFc06Address.Value = 53
            f.NmrUD_MdTcpFc06SetDecValue1word.Value = 1
            f.Btn_MdTcpFc06Write.PerformClick()
            f.TabControl1.SelectTab("TabPageTcpFc03")
            f.NmrUD_MdTcpFc03Address.Value = 50
            f.NmrUD_MdTcpFc03Qty.Value = 4
            ' The 4-register read covers 50 to 53, so 53's value has already been read before the
            ' 3-register read of 50 to 52 that follows.
            f.Btn_MdTcpFc03Read.PerformClick()
            f.NmrUD_MdTcpFc03Qty.Value = 3
            f.Btn_MdTcpFc03Read.PerformClick()
            ' Register 52 is the last of three: its 2-word value must not pair it with 53 from the read before.
            Assert.Equal(7, f.Dgv_MdTcpFc03_straight(4, 4).Value)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc02AndFc04ReadOnce()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc02")
            f.NmrUD_MdTcpFc02Qty.Value = 16
            ' Clearing first restarts the read counter, so one read has to show exactly "1"; the
            ' FC04 page is cleared the same way below.
            f.Btn_MdTcpFc02ClearDgv.PerformClick()
            f.Btn_MdTcpFc02Read.PerformClick()
            Assert.Equal("1", Count(f.Lbl_MdTcpFc02RecordTimesCurrently))
            f.TabControl1.SelectTab("TabPageTcpFc04")
            f.NmrUD_MdTcpFc04Qty.Value = 2
            f.Btn_MdTcpFc04ClearDgv.PerformClick()
            f.Btn_MdTcpFc04Read.PerformClick()
            Assert.Equal("1", Count(f.LaLbl_MdTcpFc04RecordTimesCurrently))
            ' Two input registers give length 07 (unit, function, byte count and 4 data bytes) and
            ' byte count 04.
            Assert.StartsWith("00 01 00 00 00 07 01 04 04 ", f.Txt_MdTcpFc04ReceiveMsg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc04ActiveReadsTheSetNumberOfTimes()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc04")
            ' Two records at a 2-second interval; the form unticks Active itself once the count is
            ' reached, and that untick is what the test waits for, up to 15 seconds.
            f.NmrUD_MdTcpFc04SamplingSec.Value = 2
            f.NmrUD_MdTcpFc04RecordTimes.Value = 2
            f.CkBox_MdTcpFc04Active.Checked = True
            Assert.True(Ui.PumpUntil(Function() Not f.CkBox_MdTcpFc04Active.Checked, 15000))
            Assert.Equal("2", Count(f.LaLbl_MdTcpFc04RecordTimesCurrently))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc03LogWritesCsvAndPdfAtTheEnd()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc03")
            ' The input text becomes the prefix of the files written under "save", and a suffix
            ' follows after "_", so the patterns below match any suffix.
            f.Txt_MdTcpFc03SaveFileNameInput.Text = "t05log"
            f.NmrUD_MdTcpFc03RecordTimes.Value = 2
            f.CkBox_MdTcpFc03Log.Checked = True
            ' Logging ends on its own after the set record count, and both the CSV and the PDF
            ' must exist by then.
            Assert.True(Ui.PumpUntil(Function() Not f.CkBox_MdTcpFc03Log.Checked, 15000))
            Assert.NotEmpty(Directory.GetFiles("save", "t05log_*.csv"))
            Assert.NotEmpty(Directory.GetFiles("save", "t05log_*.PDF"))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc01LogAutoSavesCsv()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc01")
            f.Txt_MdTcpFc01SaveFileNameInput.Text = "t05auto"
            f.NmrUD_MdTcpFc01RecordTimes.Value = 1
            ' Cleared so that the wait only succeeds on the completion text the form appends after
            ' this save.
            f.Txt_MdTcpFc01SaveFileName.Text = ""
            f.CkBox_MdTcpFc01AutoSaveCsv.Checked = True
            f.CkBox_MdTcpFc01Log.Checked = True
            Assert.True(Ui.PumpUntil(Function() f.Txt_MdTcpFc01SaveFileName.Text.EndsWith("存檔完成"), 8000))
            ' Here the wait was on the save text, so logging is stopped by hand.
            f.CkBox_MdTcpFc01Log.Checked = False
            ' Max takes the name that sorts last among the matches, which may include files left
            ' by earlier runs.
            Dim csv = File.ReadAllLines(Directory.GetFiles("save", "t05auto_*.csv").Max())
            Assert.StartsWith("Modbus TCP,", csv(0))
            ' The first line names the protocol, and the third line starts with record 1.
            Assert.StartsWith("1,", csv(2))
        End Sub)
    End Sub

    <Fact>
    Public Sub PdfReportOfTheFc03Grid()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc03")
            f.Txt_MdTcpFc03SaveFileNameInput.Text = "t05pdf"
            f.Btn_MdTcpFc03Read.PerformClick()
            f.Btn_MdTcpFc03SavePDF.PerformClick()
            ' Code page 28591 maps each byte to one character, so binary PDF content can be
            ' searched as text.
            Dim pdf = File.ReadAllText(Directory.GetFiles("save", "t05pdf_*.PDF").Max(), Text.Encoding.GetEncoding(28591))
            Assert.StartsWith("%PDF", pdf)
            ' The font name has to occur in the PDF bytes.
            Assert.Contains("WenQuanYiZenHei", pdf)
            ' A separate page_number_01.pdf is written alongside the report.
            Assert.StartsWith("%PDF", File.ReadAllText(Path.Combine("save", "page_number_01.pdf")))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc08EchoTestOk()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc08")
            f.GpBox_MdTcpFc08.Visible = True ' the designer hides the FC08 group
            ' 1234 is 0x04D2. With sub-function 00 00 (return query data), the reply echoes it as
            ' 04 D2.
            f.NmrUD_MdTcpFc08SetValue.Value = 1234
            f.Btn_MdTcpFc08Write.PerformClick()
            Assert.Equal("00 01 00 00 00 06 01 08 00 00 04 D2 ", f.Txt_MdTcpFc08ReceiveMsg.Text)
            Assert.Equal(" Test ok", f.Txt_MdTcpFc08ErrorMsg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc15AndFc16WriteFromGridsSaveAndLoadCsv()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc16")
            f.NmrUD_MdTcpFc16Address.Value = 30
            f.NmrUD_MdTcpFc16Qty.Value = 2
            ' Column 3, row 1 is set to 77 and written. After the CSV save it is set to 0, so only
            ' reloading the file can bring 77 back.
            f.Dgv_MdTcpFc16(3, 1).Value = "77"
            f.Btn_MdTcpFc16Write.PerformClick()
            Assert.Equal("00 01 00 00 00 06 01 10 00 1E 00 02 ", f.Txt_MdTcpFc16ReceiveMsg.Text)
            f.Txt_MdTcpFc16SaveFileNameInput.Text = "t05fc16"
            f.Btn_MdTcpFc16SaveCsv.PerformClick()
            f.Dgv_MdTcpFc16(3, 1).Value = "0"
            f.Txt_MdTcpFc16ReadFile.Text = Directory.GetFiles("save", "t05fc16_*.csv").Max()
            f.Btn_MdTcpFc16ReadFile.PerformClick()
            Assert.Equal("77", f.Dgv_MdTcpFc16(3, 1).Value)
            f.TabControl1.SelectTab("TabPageTcpFc15")
            f.NmrUD_MdTcpFc15Address.Value = 40
            f.NmrUD_MdTcpFc15Qty.Value = 10
            ' After the write, the FC15 reply echoes start 00 28 (40) and quantity 00 0A (10).
            f.Dgv_MdTcpFc15(11, 1).Value = "ON"
            f.Btn_MdTcpFc15Write.PerformClick()
            Assert.Equal("00 01 00 00 00 06 01 0F 00 28 00 0A ", f.Txt_MdTcpFc15ReceiveMsg.Text)
            f.Txt_MdTcpFc15SaveFileNameInput.Text = "t05fc15"
            f.Btn_MdTcpFc15SaveCsv.PerformClick()
            f.Dgv_MdTcpFc15(11, 1).Value = "OFF"
            f.Txt_MdTcpFc15ReadFile.Text = Directory.GetFiles("save", "t05fc15_*.csv").Max()
            f.Btn_MdTcpFc15ReadFile.PerformClick()
            Assert.Equal("ON", f.Dgv_MdTcpFc15(11, 1).Value)
        End Sub)
    End Sub

    <Fact>
    Public Sub FramesAndReplyDecoding()
        ' From the expected frames the argument order is transaction, unit, address, function and
        ' value; 65534 becomes FF FE.
        Assert.Equal(New Byte() {0, 1, 0, 0, 0, 6, 1, 6, 0, 10, &HFF, &HFE}, Form_05_ModbusTcp01.MdTcpWriteSingleRegister(1, 1, 10, 6, 65534))
        ' Address 256 is encoded as 01 00, and a coil value of &HFF becomes FF 00.
        Assert.Equal(New Byte() {0, 2, 0, 0, 0, 6, 3, 5, 1, 0, &HFF, 0}, Form_05_ModbusTcp01.WriteSingleCoil(2, 3, 256, 5, &HFF))
        ' Bits come out least significant first: 5 = 00000101 sets indexes 0 and 2, and 2 in the
        ' second byte sets index 8 + 1 = 9.
        Assert.Equal({True, False, True, False, False, False, False, False, False, True, False, False, False, False, False, False},
              Form_05_ModbusTcp01.ConvertByteArrayToBooleanArray(New Byte() {5, 2}))
        ' Display_FC03 gives uppercase hex with no separators, while Display_FC04 gives lowercase,
        ' as in "0a00ff".
        Assert.Equal("000100000005010102050A", Form_05_ModbusTcp01.Display_FC03(New Byte() {0, 1, 0, 0, 0, 5, 1, 1, 2, 5, 10}))
        Assert.Equal("0a00ff", Form_05_ModbusTcp01.Display_FC04(New Byte() {10, 0, 255}))
    End Sub
End Class
