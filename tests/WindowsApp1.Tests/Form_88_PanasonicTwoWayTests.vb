Imports System.Drawing
Imports System.IO

''' <summary>
''' Form_88's panel and engineering tabs against the Modbus TCP stand-in on 127.0.0.1:502.
''' </summary>
Public Class Form_88_PanasonicTwoWayTests
    ''' <summary>
    ''' One form shared by every test in this class and created on first use. All test code runs on
    ''' the single Ui thread, so the connection, the selected tab and the values written to the
    ''' device carry over from one test to the next.
    ''' </summary>
    Private Shared F As Form_88_PanasonicTwoWay

    ''' <summary>
    ''' Shows the form once and connects it. The engineering groups that Twoway_Setup hides are
    ''' shown when a test brings up their tab, so their buttons take clicks.
    ''' </summary>
    Private Shared Function Connected(Optional page As String = Nothing) As Form_88_PanasonicTwoWay
        ' The form is shown so that its buttons are visible. PerformClick raises Click only on a
        ' control that can be selected.
        If F Is Nothing Then F = New Form_88_PanasonicTwoWay() : F.Show()
        If Not F.TabControl_ModbusTCP.Visible Then
            F.Txt_MdTcpIP.Text = "127.0.0.1"
            F.Txt_MdTcpSlavePort.Text = "502"
            F.Btn_ConnectMdTcpSlave.PerformClick()
        End If
        If page IsNot Nothing Then
            ' SelectTab with a string selects the tab page by its Name, for example
            ' "TabPageTcpFc01".
            F.TabControl_ModbusTCP.SelectTab(page)
            F.TabControl_ModbusTCP.SelectedTab.Controls(0).Visible = True
        End If
        Return F
    End Function

    Private Shared Sub Press(b As Button)
        ' Invokes the protected Control.OnMouseDown through reflection with one left press at
        ' (5,5). This reaches handlers wired to MouseDown, which PerformClick does not raise.
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    <Fact>
    Public Sub ConnectShowsThePanelAndTheEngineeringTabs()
        Ui.Run(Sub()
            Dim f = Connected()
            Assert.True(f.TabControl_ModbusTCP.Visible)
            Assert.True(f.CkBox_MdTcpFc02Active.Visible)
            Assert.Equal("0 - 1", f.Button1.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub ButtonTogglesItsCoilWithFc05()
        Ui.Run(Sub()
            Dim f = Connected()
            Press(f.Button5)
            ' Read by the Modbus TCP layout: transaction 1, protocol 0, length 6, unit 1, function
            ' 05, coil address 00 04, and value FF 00 (ON). So Button5 drives coil 4.
            Assert.Equal("00 01 00 00 00 06 01 05 00 04 FF 00 ", f.Txt_MdTcpFc05ReceiveMsg.Text)
            Assert.Equal(Color.Pink, f.Button5.BackColor)
            Connected("TabPageTcpFc01")
            f.NmrUD_MdTcpFc01Address.Value = 4
            f.NmrUD_MdTcpFc01Qty.Value = 1
            f.Btn_MdTcpFc01Read.PerformClick()
            ' Reading back the single coil at address 4 confirms that the press really wrote the
            ' device.
            Assert.Equal("ON", f.Dgv_MdTcpFc01(2, 1).Value)
            f.NmrUD_MdTcpFc01Address.Value = 200
            f.NmrUD_MdTcpFc01Qty.Value = 8
            f.Btn_MdTcpFc01Read.PerformClick()
            ' The first grid row labels each column with a coil address padded to five characters.
            ' Column c holds 200 + (c − 2), so column 2 shows 200 and column 5 shows 203.
            Assert.Equal("  200", f.Dgv_MdTcpFc01(2, 0).Value)
            Assert.Equal("  203", f.Dgv_MdTcpFc01(5, 0).Value)
            ' The second press toggles coil 4 back off, which leaves it as later tests expect.
            Press(f.Button5)
            Assert.Equal("00 01 00 00 00 06 01 05 00 04 00 00 ", f.Txt_MdTcpFc05ReceiveMsg.Text)
            Assert.Equal(Color.MediumSeaGreen, f.Button5.BackColor)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc02PollColoursTheButtons()
        Ui.Run(Sub()
            Dim f = Connected()
            f.NmrUD_MdTcpFc02SamplingSec.Value = 2
            ' One record means the poll runs once and then ends by itself.
            f.NmrUD_MdTcpFc02RecordTimes.Value = 1
            ' Painting the button white first proves that the poll recoloured it.
            f.Button383.BackColor = Color.White
            f.CkBox_MdTcpFc02Active.Checked = True
            ' The form clears the Active box itself after the set number of records. Waiting for
            ' it to clear therefore marks the end of the poll, with 10 s of room for the 2 s
            ' sampling.
            Assert.True(Ui.PumpUntil(Function() Not f.CkBox_MdTcpFc02Active.Checked, 10000))
            ' Gives the reply time to be applied to the button colours after the box clears.
            Ui.Pump(100)
            Assert.Contains(f.Button383.BackColor, {Color.Pink, Color.MediumSeaGreen})
            ' The request reads inputs from address 0 with quantity 01 7F = 383, which is enough
            ' to reach Button383.
            Assert.Equal(" 00 01 00 00 00 06 01 02 00 00 01 7F", f.Txt_MdTcpFc02SendMSg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc05OnOffFc06WriteAndFc03Read()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc05")
            f.NmrUD_MdTcpFc05Address.Value = 7
            f.Btn_MdTcpFc05On.PerformClick()
            ' Address 7 appears as 00 07 in the echoed frame.
            Assert.Equal("00 01 00 00 00 06 01 05 00 07 FF 00 ", f.Txt_MdTcpFc05ReceiveMsg.Text)
            f.Btn_MdTcpFc05Off.PerformClick()
            Assert.Equal("00 01 00 00 00 06 01 05 00 07 00 00 ", f.Txt_MdTcpFc05ReceiveMsg.Text)
            f.NmrUD_MdTcpFc05Address.Value = 65535
            f.Btn_MdTcpFc05On.PerformClick()
            ' An address the device rejects ends in a message box. Ui.Messages stores it as
            ' "caption: text", so this checks for the caption "Error".
            Assert.StartsWith("Error: ", Ui.Messages.Last())
            Connected("TabPageTcpFc06")
            f.NmrUD_MdTcpFc06Address.Value = 20
            f.NmrUD_MdTcpFc06SetValue.Value = -2
            f.Btn_MdTcpFc06Write.PerformClick()
            ' Address 20 is 00 14, and −2 written as a 16-bit two's-complement value is FF FE.
            Assert.Equal("00 01 00 00 00 06 01 06 00 14 FF FE ", f.Txt_MdTcpFc06ReceiveMsg.Text)
            Connected("TabPageTcpFc03")
            f.NmrUD_MdTcpFc03Address.Value = 20
            f.NmrUD_MdTcpFc03Qty.Value = 1
            f.Btn_MdTcpFc03Read.PerformClick()
            ' The read reply has length 5 and byte count 02, followed by FF FE. Result3 shows that
            ' word as signed, so it reads −2.
            Assert.Equal("00 01 00 00 00 05 01 03 02 FF FE ", f.Txt_MdTcpFc03ReceiveMsg.Text)
            Assert.Equal("-2", f.Txt_MdTcpFc03Result3.Text.Trim())
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc04ActiveAndFc01LogWithAutoSave()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc04")
            f.NmrUD_MdTcpFc04RecordTimes.Value = 2
            ' Two registers give 4 data bytes, which is why the reply below has length 07 and byte
            ' count 04.
            f.NmrUD_MdTcpFc04Qty.Value = 2
            f.CkBox_MdTcpFc04Active.Checked = True
            Assert.True(Ui.PumpUntil(Function() Not f.CkBox_MdTcpFc04Active.Checked, 8000))
            Assert.EndsWith("2", f.LaLbl_MdTcpFc04RecordTimesCurrently.Text)
            Assert.StartsWith("00 01 00 00 00 07 01 04 04 ", f.Txt_MdTcpFc04ReceiveMsg.Text)
            Connected("TabPageTcpFc01")
            f.NmrUD_MdTcpFc01RecordTimes.Value = 1
            ' Cleared so that the wait below can only succeed on the text written by this run's
            ' auto-save.
            f.Txt_MdTcpFc01SaveFileName.Text = ""
            f.CkBox_MdTcpFc01AutoSaveCsv.Checked = True
            f.CkBox_MdTcpFc01Log.Checked = True
            Assert.True(Ui.PumpUntil(Function() f.Txt_MdTcpFc01SaveFileName.Text.EndsWith("存檔完成"), 5000))
            ' Logging is stopped before the file is read, so no further records are appended.
            f.CkBox_MdTcpFc01Log.Checked = False
            Dim csv = File.ReadAllLines(f.Txt_MdTcpFc01SaveFileName.Text.Replace("     存檔完成", ""))
            Assert.StartsWith(" Modbus TCP,", csv(0))
            ' The third line is the first record, numbered 1.
            Assert.StartsWith("1,", csv(2))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc08EchoTestOk()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc08")
            f.NmrUD_MdTcpFc08SetValue.Value = 1234
            f.Btn_MdTcpFc08Write.PerformClick()
            ' Function 08 echoes the value back, and the form reports a match as " Test ok".
            Assert.Equal(" Test ok", f.Txt_MdTcpFc08ErrorMsg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc16WriteFromTheGridSaveAndLoadCsv()
        Ui.Run(Sub()
            Dim f = Connected("TabPageTcpFc16")
            f.NmrUD_MdTcpFc16Address.Value = 50
            f.NmrUD_MdTcpFc16Qty.Value = 2
            f.Dgv_MdTcpFc16(3, 1).Value = "88"
            f.Btn_MdTcpFc16Write.PerformClick()
            ' The write reply echoes start address 00 32 (50) and quantity 00 02.
            Assert.Equal("00 01 00 00 00 06 01 10 00 32 00 02 ", f.Txt_MdTcpFc16ReceiveMsg.Text)
            f.Btn_MdTcpFc16SaveCsv.PerformClick()
            ' The cell is overwritten so that only loading the saved CSV can bring 88 back.
            f.Dgv_MdTcpFc16(3, 1).Value = "0"
            f.Txt_MdTcpFc16ReadFile.Text = f.Txt_MdTcpFc16SaveFileName.Text.Replace("     存檔完成", "")
            f.Btn_MdTcpFc16ReadFile.PerformClick()
            Assert.Equal("88", f.Dgv_MdTcpFc16(3, 1).Value)
        End Sub)
    End Sub

    ''' <summary>
    ''' A device that takes the connection and never answers: the read ends in its error box and
    ''' the form reads from the stand-in again. Should the read still wait after 15 s, the peer
    ''' closes, so the case fails instead of hanging.
    ''' </summary>
    <Fact>
    Public Sub ReadFromASilentDeviceEndsInTheErrorBox()
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim release As New Threading.ManualResetEvent(False)
        ' Accepts a single connection and holds it open without ever sending, until it is released
        ' or 15 s pass.
        Dim peer = Threading.Tasks.Task.Run(Sub()
                                                  Using s = listener.AcceptSocket()
                                                      release.WaitOne(15000)
                                                  End Using
                                              End Sub)
        Try
            Ui.Run(Sub()
                Dim f = Connected("TabPageTcpFc04")
                f.Btn_DisConnectMdTcpSlave.PerformClick()
                f.Txt_MdTcpSlavePort.Text = CStr(CType(listener.LocalEndpoint, Net.IPEndPoint).Port)
                f.Btn_ConnectMdTcpSlave.PerformClick()
                ' Taking the count first proves that a new message box appeared, rather than an
                ' old one from an earlier test.
                Dim count = Ui.Messages.Count
                Dim watch = Diagnostics.Stopwatch.StartNew()
                f.Btn_MdTcpFc04Read.PerformClick()
                ' The read must give up on its own well within the peer's 15 s hold.
                Assert.True(watch.ElapsedMilliseconds < 10000)
                Assert.True(Ui.Messages.Count > count)
                Assert.StartsWith("Error: ", Ui.Messages.Last())
                f.Btn_DisConnectMdTcpSlave.PerformClick()
                ' Disconnecting hid the tab control, so this reconnects to port 502 and reopens
                ' the Fc04 page.
                Connected("TabPageTcpFc04")
                f.NmrUD_MdTcpFc04Qty.Value = 2
                f.Btn_MdTcpFc04Read.PerformClick()
                Assert.StartsWith("00 01 00 00 00 07 01 04 04 ", f.Txt_MdTcpFc04ReceiveMsg.Text)
            End Sub)
        Finally
            ' Runs even when an assertion fails, so the peer stops waiting, peer.Wait returns and
            ' the port is freed.
            release.Set()
            peer.Wait()
            listener.Stop()
        End Try
    End Sub
End Class
