''' <summary>
''' Form_02_Binary_Main against the stand-ins: /dev/ttyS80 terminal, /dev/ttyS81 Modbus RTU slave,
''' /dev/ttyS85 HD-200M, /dev/ttyS86 ZhenZhan, 127.0.0.1:502 Modbus TCP server.
''' </summary>
Public Class Form_02_Binary_MainTests
    ''' <summary>
    ''' Thirty space-separated hex bytes that end in a space, so joining two copies still leaves
    ''' exactly one space between every pair of bytes.
    ''' </summary>
    Private Const HdRecord As String = "5D 70 58 4C 09 1E 00 0E 18 00 00 00 00 00 00 00 00 00 00 00 68 86 68 86 68 86 68 86 68 86 "
    ''' <summary>
    ''' Ten comma-separated, zero-padded signed fields closed by " ." The known-record test expects
    ''' each field back as an integer without its padding, so "-000047" becomes -47.
    ''' </summary>
    Private Const ZhenZhanRecord As String = "0069996, 0070043, 0070019, -000047, 0059992, 0060033, 0060012, -000041, 0000027, -000020, ."

    ''' <summary>
    ''' Shared by every test in the class, so the next Open can close the ports this form left open,
    ''' even when its test failed before its own close click.
    ''' </summary>
    Private Shared Last As Form_02_Binary_Main

    ''' <summary>A new form; the previous test's form first closes its ports, so a failed test leaves none open.</summary>
    Private Shared Function Open() As Form_02_Binary_Main
        Global.Platform.SerialEventPump.Start() ' as the program's start does: raises DataReceived under Mono
        ' Closes only the binary page's port and the all-mode terminal's port. The RTU tab's port
        ' is not covered here, so that test closes it itself in a Finally.
        If Last IsNot Nothing Then Click(Last.Button_CloseComPort) : Click(Last.BtnCloseComport)
        Last = New Form_02_Binary_Main()
        Last.Show()
        Return Last
    End Function

    ''' <summary>Shows the tab pages that hold the button, as a user would, then clicks it.</summary>
    Private Shared Sub Click(b As Button)
        ' Walks outward through every parent, so each tab control on the way, inner first, is
        ' switched to the page that leads to the button.
        Dim c As Control = b
        While c IsNot Nothing
            ' A TabPage's parent is its TabControl, so this cast holds for every page the loop
            ' finds.
            If TypeOf c Is TabPage Then DirectCast(c.Parent, TabControl).SelectedTab = c
            c = c.Parent
        End While
        ' PerformClick raises Click only when the button can be selected, and that needs it and
        ' its parents shown. This is also why several tests make designer-hidden group boxes
        ' visible before clicking.
        b.PerformClick()
    End Sub

    Private Shared Sub OpenBinary(f As Form_02_Binary_Main, port As String)
        ' After the click, the assertion fails the test at once if the port did not open, not at
        ' the first send.
        f.ComboBox_com.SelectedItem = port
        Click(f.Button_OpenComPort)
        Assert.True(f.SerialPort1.IsOpen)
    End Sub

    <Fact>
    Public Sub BinaryTerminal_SendsAndReceives()
        Ui.Run(Sub()
                   Dim f = Open()
                   OpenBinary(f, "/dev/ttyS80")
                   f.TextBox_SendHex.Text = "41 42 43"
                   Click(f.Btn_Send_Hex)
                   ' The terminal port sends the bytes back. PumpUntil keeps the message loop
                   ' running for up to 3000 ms so the receive handler can write them into the hex
                   ' log.
                   Assert.True(Ui.PumpUntil(Function() f.logTextBox_Hex.Text.Contains("41 42 43"), 3000))
                   ' The byte counter must parse as an integer and must count at least the three
                   ' bytes sent.
                   Assert.True(CInt(f.Label_Binary_ReceiveByte.Text) >= 3)
                   f.GroupBox_Binary_9_pin.Visible = True ' hidden by the designer
                   Click(f.Button_DTR)
                   ' Compares against the picture that matches DtrEnable after the click, so the
                   ' check holds whether DTR started on or off.
                   Assert.Same(If(f.SerialPort1.DtrEnable, f.PicONN.Image, f.PicOFFF.Image), f.Picture_DTR.Image)
                   Click(f.Btn_Chinese)
                   Assert.Equal("資料位元", f.Lbl_DataBit.Text)
                   Click(f.Btn_ClearReceive)
                   Assert.Equal("", f.logTextBox_Hex.Text)
                   Click(f.Button_CloseComPort)
                   Assert.False(f.SerialPort1.IsOpen)
               End Sub)
    End Sub

    <Fact>
    Public Sub AllModeTerminal_SendsAndReceives()
        Ui.Run(Sub()
                   Dim f = Open(), n = Ui.Messages.Count
                   Click(f.BtnSend_Text) ' no port open yet: an error box, not an end of the program
                   ' Exactly one new message box, counted from n, which was taken before the
                   ' click.
                   Assert.Equal(n + 1, Ui.Messages.Count)
                   f.rbn_UTF8.Checked = True
                   Dim offUiThread = False ' text mode: the worker shows the count through Invoke
                   ' The Or keeps one off-thread change recorded even if later changes come on the
                   ' UI thread. InvokeRequired is true only when the property is read from a
                   ' thread other than the label's.
                   AddHandler f.Lbl_ReceiveByte.TextChanged, Sub() offUiThread = offUiThread Or f.Lbl_ReceiveByte.InvokeRequired
                   f.CmbCOM.SelectedItem = "/dev/ttyS80"
                   Click(f.BtnOpenComport)
                   Ui.Pump(1500) ' an idle line, longer than the worker's ReadTimeout: no error box
                   f.TxtSend_Text.Text = "溫度"
                   Click(f.BtnSend_Text)
                   ' The second argument prints the received text when the check fails. Both
                   ' characters take several bytes each in UTF-8, the encoding chosen above.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceive.Text.Contains("溫度"), 3000), f.TxtReceive.Text)
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_ReceiveByte.Text.Trim() <> "", 1000))
                   Assert.False(offUiThread)
                   Click(f.BtnCloseComport)
                   Ui.Pump(300)
                   ' Still n + 1, so the idle wait, the send and the close each added no message
                   ' box.
                   Assert.Equal(n + 1, Ui.Messages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub AllModeTerminal_OpenAgainWhileOpenKeepsThePortWorking()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.CmbCOM.SelectedItem = "/dev/ttyS80"
                   Click(f.BtnOpenComport)
                   ' Kept before the second click so that the last assertion checks the object the
                   ' first click opened.
                   Dim port = f.RS232, n = Ui.Messages.Count
                   Click(f.BtnOpenComport) ' the port is already open: the form's error box
                   ' Skip(n).Single() requires exactly one new message, and that message must
                   ' start with "Error".
                   Assert.StartsWith("Error", Ui.Messages.Skip(n).Single())
                   f.TxtSend_HEX.Text = "4344"
                   Click(f.BtnSend_Hex)
                   ' Hex sent without spaces comes back shown as space-separated pairs with a
                   ' trailing space.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceiveHex.Text.Contains("43 44 "), 3000), f.TxtReceiveHex.Text)
                   Click(f.BtnCloseComport)
                   Assert.False(port.IsOpen) ' the close released the port the first click opened
               End Sub)
    End Sub

    <Fact>
    Public Sub RtuTab_ReadsAndWrites()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.GroupBox_RTUcomSetup.Visible = True ' hidden by the designer, as the TCP settings
                   Dim n = Ui.Messages.Count
                   f.ComboBox_RTUcom.SelectedIndex = -1 ' no port chosen (a PC without one): an error box, not an end of the program
                   Click(f.Btn_OpenRtuCom)
                   Assert.Equal(n + 1, Ui.Messages.Count)
                   f.ComboBox_RTUcom.SelectedItem = "/dev/ttyS81"
                   Click(f.Btn_OpenRtuCom)
                   ' Open does not close the RTU tab's port, so this Finally releases it even when
                   ' an assertion fails.
                   Try
                   f.NmrUD_RtuFc06Address.Value = 3
                   f.NmrUD_RtuFc06SetValue.Value = -2
                   Click(f.Btn_RtuFc06Write)
                   ' A function 06 reply echoes the request, so the sent and received frames match
                   ' once trimmed.
                   Assert.Equal(f.txtSendMsg_RtuFc06.Text.Trim(), f.txtReceiMsg_RtuFc06.Text.Trim())
                   f.NmrUD_RtuFc03Address.Value = 3
                   Click(f.Btn_RtuFc03Read)
                   ' -2 was written as one 16-bit word and must read back signed, not as 65534.
                   Assert.Equal(-2, CInt(f.Dgv_RtuFc03(2, 1).Value))
                   f.NmrUD_RtuFc05Address.Value = 1
                   Click(f.Btn_RtuFc05On)
                   ' FF 00 is the Modbus ON value. The reply echoes address 00 01, and DD FA is
                   ' the frame's CRC.
                   Assert.Equal("01 05 00 01 FF 00 DD FA", f.txtReceiMsg_RtuFc05.Text.Trim())
                   f.NmrUD_RtuFc01Address.Value = 1
                   f.NmrUD_RtuFc01Qty.Value = 8 ' 1-8 points come back in a 6-byte reply
                   Click(f.Btn_RtuFc01Read)
                   ' Column 2 holds the first point read, here address 1. Point values are padded
                   ' to four characters.
                   Assert.Equal("ON  ", f.Dgv_RtuFc01(2, 1).Value)
                   f.NmrUD_RtuFc02Address.Value = 1
                   f.NmrUD_RtuFc02Qty.Value = 8
                   Click(f.Btn_RtuFc02Read)
                   ' The discrete input at address 1 on the slave port reads ON.
                   Assert.Equal("ON  ", f.Dgv_RtuFc02(2, 1).Value)
                   Finally
                   Click(f.Btn_CloseRtuCom)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub RtuLogPage_FillsGrid()
        Ui.Run(Sub()
                   Dim f = Open()
                   ' This page sends its frames through the binary page's SerialPort1, here opened
                   ' on the RTU slave port.
                   OpenBinary(f, "/dev/ttyS81")
                   f.TabControl_Rtu.Visible = True ' shown by the RTU tab's own open, which this page does not use
                   f.GroupBox_ModbusRTU_Grid.Visible = True ' hidden by the designer
                   f.Txt_RtuFc033Qty.Text = "0002"
                   Click(f.Btn_RtuFc033Read)
                   ' Waits until the reply has filled column 3 of row 1.
                   Assert.True(Ui.PumpUntil(Function() f.Dgv_RtuFc033(3, 1).Value IsNot Nothing, 3000))
                   ' The frame built is slave 01, function 03, start 0000 and quantity 0002,
                   ' followed by the CRC C4 0B with the low byte first.
                   Assert.Equal("010300000002C40B", f.Label_crc_ok.Text)
                   f.TextBox_ModbusToExcel_Record_times.Text = "2"
                   f.CheckBox_ModbusRTU_Log.Checked = True
                   ' The log clears its own checkbox after the two records set above, so waiting
                   ' on the checkbox waits for the run to end.
                   Assert.True(Ui.PumpUntil(Function() Not f.CheckBox_ModbusRTU_Log.Checked, 8000))
                   Assert.NotNull(f.Dgv_RtuFc033(2, 2).Value)
                   Click(f.Button_CloseComPort)
               End Sub)
    End Sub

    <Fact>
    Public Sub TcpTab_ReadsWritesAndAutoSaves()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.GroupBox_ModbusTcp.Visible = True
                   f.Txt_MdTcpIP.Text = "127.0.0.1"
                   f.Txt_MdTcpSlavePort.Text = "502"
                   ' Connects to the server at the address and port set just above.
                   Click(f.Btn_ConnectMdTcpSlave)
                   ' The function tabs appear only after a successful connection.
                   Assert.True(f.TabControl_ModbusTCP.Visible)
                   f.NmrUD_MdTcpFc06Address.Value = 7
                   f.NmrUD_MdTcpFc06SetValue.Value = -5
                   Click(f.Btn_MdTcpFc06Write)
                   f.NmrUD_MdTcpFc03Address.Value = 7
                   Click(f.Btn_MdTcpFc03Read)
                   Assert.Equal(-5, CInt(f.Dgv_MdTcpFc03(2, 1).Value))
                   ' In the MBAP header, transaction 0003 and protocol 0000 are followed by length
                   ' 0005. That length counts unit 01, function 03, byte count 02 and the data
                   ' bytes FF FB, which are -5 as a signed word.
                   Assert.Equal("000300000005010302FFFB", f.Txt_MdTcpFc03ReceiveMsg.Text) ' the whole reply, no byte past it
                   f.NmrUD_MdTcpFc05Address.Value = 4
                   Click(f.Btn_MdTcpFc05On)
                   ' Length 0006 counts the unit, the function, address 00 04 and the ON value FF
                   ' 00. The reply echoes the request.
                   Assert.Equal("00 05 00 00 00 06 01 05 00 04 FF 00", f.Txt_MdTcpFc05ReceiveMsg.Text.Trim())
                   f.NmrUD_MdTcpFc01Address.Value = 4
                   Click(f.Btn_MdTcpFc01Read)
                   Assert.Equal("ON  ", f.Dgv_MdTcpFc01(2, 1).Value)
                   Assert.Null(f.Dgv_MdTcpFc01(3, 1).Value) ' one coil asked for: the reply's 7 padding bits are no coils
                   f.NmrUD_MdTcpFc04RecordTimes.Value = 2
                   f.CkBox_MdTcpFc04AutoSaveCsv.Checked = True
                   f.CkBox_MdTcpFc04Log.Checked = True
                   ' Auto-save writes a file once the two records are in, and it ends the name box
                   ' with the completion marker.
                   Assert.True(Ui.PumpUntil(Function() f.Txt_MdTcpFc04SaveFileName.Text.EndsWith("存檔完成"), 6000))
                   ' The box holds the path, then spaces and the marker, so the first element of
                   ' the split is the path.
                   Dim file = f.Txt_MdTcpFc04SaveFileName.Text.Split(" "c)(0)
                   Assert.StartsWith("TCP_FC04_", file)
                   ' EF BB BF is the UTF-8 byte order mark, so the CSV must be written as UTF-8
                   ' with a BOM.
                   Assert.Equal({&HEF, &HBB, &HBF}, IO.File.ReadAllBytes(file).Take(3).Select(Function(b) CInt(b)).ToArray())
                   ' Deletes the file so that repeated runs leave none behind.
                   IO.File.Delete(file)
                   f.CkBox_MdTcpFc04Log.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub NetTab_ShowsAddressesAndSystem()
        Ui.Run(Sub()
                   Dim f = Open()
                   Click(f.Btn_GetIP)
                   ' The loopback address must be among the addresses listed.
                   Assert.Contains("127.0.0.1", f.Txt_ShowAllIP.Text)
                   Click(f.Btn_GetMac)
                   Assert.Contains("operating system name", f.Txt_ShowOs.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ComPortInformation_ListsPorts()
        Ui.Run(Sub()
                   Dim f = Open()
                   Click(f.Button1)
                   Assert.Contains("COM Port:", f.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HD200M_DecodesRecordsFromPort()
        Ui.Run(Sub()
                   Dim f = Open()
                   OpenBinary(f, "/dev/ttyS85")
                   ' Checking the box starts reading from the open port. The label shows the
                   ' completion text once records are decoded.
                   f.CheckBox_HD_200M.Checked = True
                   Assert.True(Ui.PumpUntil(Function() f.Label_ReceiveByte_HD_200M_ING.Text = " 完成 ", 5000))
                   Assert.NotEqual("", f.Label_MAP_10.Text)
                   f.CheckBox_HD_200M.Checked = False
                   Click(f.Button_CloseComPort)
               End Sub)
    End Sub

    <Fact>
    Public Sub HD200M_DecodesKnownRecord()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.CheckBox_HD_200M.Checked = True
                   ' Writing into the test box drives the decoder with no port open. The record is
                   ' given twice, back to back.
                   f.TextBox_HD_200M_TotalText_test01.Text = HdRecord & HdRecord
                   Assert.True(Ui.PumpUntil(Function() f.Label_ReceiveByte_HD_200M_ING.Text = " 完成 ", 2000))
                   ' The date and time come out with spaced separators, as in "12  /  25".
                   Assert.Equal({"93", "120", "80", "72", "12  /  25", "14  :  30"}, {f.Label_MAP_10.Text, f.Label_SYS_10.Text, f.Label_DIA_10.Text, f.Label_PLS_10.Text, f.Label_Date_10.Text, f.Label_Time_10.Text})
                   f.CheckBox_HD_200M.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub ZhenZhan_DecodesRecordsFromPort()
        Ui.Run(Sub()
                   Dim f = Open()
                   OpenBinary(f, "/dev/ttyS86")
                   ' Two records are to be read, and the checkbox clears itself once they are in.
                   f.TextBox_input_time_ZhenZhan.Text = "2"
                   f.CheckBox_zhenzhan_start_Read.Checked = True
                   Assert.True(Ui.PumpUntil(Function() Not f.CheckBox_zhenzhan_start_Read.Checked, 8000))
                   ' Exactly two rows carry a value in column 2.
                   Assert.Equal(2, f.DataGridView_ZhenZhan.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Cells(2).Value IsNot Nothing))
                   Click(f.Button_CloseComPort)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZhenZhan_DecodesKnownRecord()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.CheckBox_zhenzhan_start_Read.Checked = True
                   ' No port is opened here, and this text box feeds the decoder directly.
                   f.TextBox_LLLLL.Text = ZhenZhanRecord
                   Assert.True(Ui.PumpUntil(Function() f.Label_ZhenZhan_Receive.Text <> "", 2000))
                   Dim row = f.DataGridView_ZhenZhan.Rows(0)
                   ' The ten fields fill columns 2 to 11 of the first row, in order.
                   Assert.Equal({69996, 70043, 70019, -47, 59992, 60033, 60012, -41, 27, -20}, Enumerable.Range(2, 10).Select(Function(i) CInt(row.Cells(i).Value)).ToArray())
                   f.CheckBox_zhenzhan_start_Read.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub CrcAndLrc_OnKnownFrames()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.Text_send_modbusRTU.Text = "010300000014"
                   Click(f.Button_CRC_cal)
                   ' The CRC-16 of 01 03 00 00 00 14 has low byte 45 and high byte C5. The checked
                   ' frame appends them with the low byte first.
                   Assert.Equal({"45", "C5", "010300000014" & "45C5"}, {f.Label_CRC_16_L.Text, f.Label_CRC_16_H.Text, f.Label_crc_ok.Text})
                   f.TextBox_send_ModbusAscii.Text = ":010300010001"
                   Click(f.Button_LRC_cal)
                   ' The LRC skips the colon: 01+03+00+01+00+01 = 06, and its two's complement in
                   ' one byte is FA.
                   Assert.Equal("FA", f.Label_num3_show_LRC.Text)
                   Dim n = Ui.Messages.Count
                   ' G is not a hex digit, and neither is Z below. Each calculation must show an
                   ' error box instead of ending the program.
                   f.Text_send_modbusRTU.Text = "01030G"
                   Click(f.Button_CRC_cal)
                   f.TextBox_send_ModbusAscii.Text = ":0103ZZ"
                   Click(f.Button_LRC_cal)
                   ' Exactly two of the new messages start with "Error", one for each bad frame.
                   Assert.Equal(2, Ui.Messages.Skip(n).Count(Function(m) m.StartsWith("Error")))
               End Sub)
    End Sub
End Class
