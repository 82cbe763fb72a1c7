''' <summary>Form_03 (Modbus RTU master) against the RTU slave stand-in on /dev/ttyS81.</summary>
Public Class Form_03_ModbusRtu01Tests
    Private Const Port As String = "/dev/ttyS81"

    ''' <summary>Shows the form, opens the stand-in's port and enables the CSV options that the allow-list gates.</summary>
    Private Shared Function Opened() As Form_03_ModbusRtu01
        ' My.Forms keeps one default instance, so the tests share this form and its port state.
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_03_ModbusRtu01
        f.Show()
        ' The port may still be open from an earlier test on the same instance. The open button is
        ' then disabled, and the open step is skipped.
        If f.Btn_OpenRtuCom.Enabled Then
            f.ComboBox_RTUcom.Text = Port
            f.Btn_OpenRtuCom.PerformClick()
        End If
        For Each c As Control In {f.Btn_MdRtuFc01SaveCsv, f.CkBox_MdRtuFc02AutoSaveCsv, f.Btn_MdRtuFc15SaveCsv, f.Btn_MdRtuFc16SaveCsv}
            c.Enabled = True
        Next
        ' Saved CSV files go under save\, and that folder must exist before any Save click.
        IO.Directory.CreateDirectory("save")
        Return f
    End Function

    <Fact>
    Public Sub OpenAndCloseThePort()
        Ui.Run(Sub()
            Dim f = Opened()
            Assert.True(f.TabControl1.Visible)
            ' The open button stays disabled while the port is open.
            Assert.False(f.Btn_OpenRtuCom.Enabled)
            f.Btn_CloseRtuCom.PerformClick()
            ' Closing the port hides the tabs and enables the open button again.
            Assert.False(f.TabControl1.Visible)
            Assert.True(f.Btn_OpenRtuCom.Enabled)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc05CoilOnAndOffReadBackByFc01()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdRtuFc05Address.Value = 3
            Click(f.Btn_MdRtuFc05On)
            ' FF 00 switches coil 3 on. The reply echoes the request, carries CRC 7C 3A and ends
            ' with a space.
            Assert.Equal("01 05 00 03 FF 00 7C 3A ", f.Txt_RtuFc05ReceiMsg.Text)
            f.NmrUD_MdRtuFc01Address.Value = 0
            f.NmrUD_MdRtuFc01Qty.Value = 8
            Click(f.Btn_MdRtuFc01Read)
            ' Grid columns start at 2 for the first coil read, so coil 3 of a read from address 0
            ' sits in column 2 + 3 = 5.
            Assert.Equal("ON", f.Dgv_MdRtuFc01(5, 1).Value)
            Click(f.Btn_MdRtuFc05Off)
            ' 00 00 switches the coil off, and the CRC changes to 3D CA.
            Assert.Equal("01 05 00 03 00 00 3D CA ", f.Txt_RtuFc05ReceiMsg.Text)
            Click(f.Btn_MdRtuFc01Read)
            Assert.Equal("OFF", f.Dgv_MdRtuFc01(5, 1).Value)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc02AndFc04ReadIntoTheirGrids()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdRtuFc02Qty.Value = 4
            Click(f.Btn_MdRtuFc02Read)
            ' Byte count 01, because four inputs fit in one byte.
            Assert.StartsWith("01 02 01 ", f.Txt_RtuFc02ReceiMsg.Text)
            Assert.Contains(f.Dgv_MdRtuFc02(5, 1).Value, {"ON", "OFF"})
            f.NmrUD_MdRtuFc04Qty.Value = 2
            Click(f.Btn_MdRtuFc04Read)
            ' Byte count 04, because two registers take two bytes each.
            Assert.StartsWith("01 04 04 ", f.Txt_RtuFc04ReceiMsg.Text)
            Assert.IsType(Of Integer)(CInt(f.Dgv_MdRtuFc04(3, 1).Value))
            f.NmrUD_MdRtuFc04Qty.Value = 1
            Click(f.Btn_MdRtuFc04Read)
            Assert.Equal(f.Dgv_MdRtuFc04(2, 2).Value, f.Dgv_MdRtuFc04(2, 3).Value)
            Dim address = f.NmrUD_MdRtuFc04Address.Value
            ' Address 65535 with quantity 2 reaches past the last register address. The read after
            ' the address is restored must still get a well-formed reply.
            f.NmrUD_MdRtuFc04Address.Value = 65535
            f.NmrUD_MdRtuFc04Qty.Value = 2
            Click(f.Btn_MdRtuFc04Read)
            f.NmrUD_MdRtuFc04Address.Value = address
            Click(f.Btn_MdRtuFc04Read)
            Assert.StartsWith("01 04 04 ", f.Txt_RtuFc04ReceiMsg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc06OneWordAndTwoWordsReadBackByFc03()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdRtuFc06Address.Value = 5
            f.RdBtn_MdRtuFc06_1wordDec.Checked = True
            f.NmrUD_MdRtuFc06SetValue.Value = -1234
            Click(f.Btn_MdRtuFc06Write)
            ' -1234 as a 16-bit word is 65536 - 1234 = 64302, which is FB 2E. The reply echoes the
            ' write, with CRC 5A E7.
            Assert.Equal("01 06 00 05 FB 2E 5A E7 ", f.Txt_RtuFc06ReceiMsg.Text)
            f.NmrUD_MdRtuFc03Address.Value = 5
            f.NmrUD_MdRtuFc03Qty.Value = 1
            Click(f.Btn_MdRtuFc03Read)
            ' The request is slave 01, function 03, address 00 05 and one register, followed by
            ' CRC 94 0B with the low byte first.
            Assert.Equal("01 03 00 05 00 01 94 0B ", f.Txt_RtuFc03SendMsg.Text)
            ' Byte count 02, then FB 2E, which reads back as -1234.
            Assert.Equal("01 03 02 FB 2E 7B 68", f.Txt_RtuFc03ReceiMsg.Text.Trim())
            Assert.Equal(-1234, CInt(f.Dgv_MdRtuFc03(2, 1).Value))
            f.NmrUD_MdRtuFc06Address.Value = 6
            f.RdBtn_MdRtuFc06_2wordDec.Checked = True
            ' 70000 is 0001 1170 in hex, and two-word mode writes it as two registers.
            f.NmrUD_MdRtuFc06SetValue2word.Value = 70000
            Click(f.Btn_MdRtuFc06Write)
            f.NmrUD_MdRtuFc03Address.Value = 6
            f.NmrUD_MdRtuFc03Qty.Value = 2
            Click(f.Btn_MdRtuFc03Read)
            ' The low word, 1170 hex = 4464, lands in register 6, and the high word, 1, lands in
            ' register 7. Row 4 joins them back: 1 * 65536 + 4464 = 70000.
            Assert.Equal(4464, CInt(f.Dgv_MdRtuFc03(2, 1).Value))
            Assert.Equal(1, CInt(f.Dgv_MdRtuFc03(3, 1).Value))
            Assert.Equal(70000, CInt(f.Dgv_MdRtuFc03(2, 4).Value))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc03ContinuousReadStopsAtTheCount()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdRtuFc03RecordTimes.Value = 2
            f.CkBox_MdRtuFc03Active.Checked = True
            ' The checkbox clears itself when the set count is reached, and the counter label then
            ' ends with that count.
            Assert.True(PumpUntil(Function() Not f.CkBox_MdRtuFc03Active.Checked, 10000))
            Assert.EndsWith("2", f.Lbl_MdRtuFc03RecordTimesCurrently.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc04RecordAddsTimestampedRows()
        Ui.Run(Sub()
            Dim f = Opened()
            f.RdBtn_MdRtuFc04Down.Checked = True
            f.NmrUD_MdRtuFc04RecordTimes.Value = 2
            f.CkBox_MdRtuFc04Log.Checked = True
            Assert.True(PumpUntil(Function() Not f.CkBox_MdRtuFc04Log.Checked, 10000))
            Assert.Equal("2", f.Dgv_MdRtuFc04.Rows(2).HeaderCell.Value)
            ' The row header numbers the record, and column 1 holds its time with milliseconds.
            Assert.Matches("\d+:\d+:\d+\.\d{3}", f.Dgv_MdRtuFc04(1, 2).Value)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc01SaveCsvAndFc02AutoSave()
        Ui.Run(Sub()
            Dim f = Opened()
            Click(f.Btn_MdRtuFc01Read)
            Click(f.Btn_MdRtuFc01SaveCsv)
            Dim lines = IO.File.ReadAllLines(SavedPath(f.Txt_MdRtuFc01SaveFileName))
            Assert.StartsWith(" Modbus RTU,", lines(0))
            ' The third line holds the record number, another field, a time prefixed with an
            ' apostrophe, and then an O that starts ON or OFF.
            Assert.Matches("^\d+,.+,'[\d:]+\.\d{3},O", lines(2))
            f.NmrUD_MdRtuFc02RecordTimes.Value = 1
            f.CkBox_MdRtuFc02Log.Checked = True
            f.CkBox_MdRtuFc02AutoSaveCsv.Checked = True
            ' Auto-save names its file save\RTU_FC02_ followed by the rest of the name, and the
            ' wait ends once that name appears.
            Assert.True(PumpUntil(Function() f.Txt_MdRtuFc02SaveFileName.Text.StartsWith("save\RTU_FC02_"), 6000))
            f.CkBox_MdRtuFc02Log.Checked = False
            ' The first data line belongs to record 1.
            Assert.StartsWith("1,", IO.File.ReadAllLines(SavedPath(f.Txt_MdRtuFc02SaveFileName))(2))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc15WriteFromGridWithCsvSaveAndLoad()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdRtuFc15Address.Value = 10
            f.NmrUD_MdRtuFc15Qty.Value = 3
            ' Columns 2 and 4 are coils 10 and 12. Column 3, coil 11, is left off.
            f.Dgv_MdRtuFc15(2, 1).Value = "ON"
            f.Dgv_MdRtuFc15(4, 1).Value = "ON"
            Click(f.Btn_MdRtuFc15SaveCsv)
            ' Changed after saving, so only loading the file can make it ON again.
            f.Dgv_MdRtuFc15(4, 1).Value = "OFF"
            f.Txt_MdRtuFc15ReadFile.Text = SavedPath(f.Txt_MdRtuFc15SaveFileName)
            Click(f.Btn_MdRtuFc15ReadFile)
            Assert.Equal("ON", f.Dgv_MdRtuFc15(4, 1).Value)
            Click(f.Btn_MdRtuFc15Write)
            ' The reply echoes start 00 0A, which is 10, and quantity 00 03.
            Assert.StartsWith("01 0F 00 0A 00 03 ", f.Txt_RtuFc15ReceiMsg.Text)
            f.NmrUD_MdRtuFc01Address.Value = 10
            f.NmrUD_MdRtuFc01Qty.Value = 3
            Click(f.Btn_MdRtuFc01Read)
            ' Coil 11 stayed off, so the write sent ON, OFF, ON.
            Assert.Equal({"ON", "OFF", "ON"}, {f.Dgv_MdRtuFc01(2, 1).Value, f.Dgv_MdRtuFc01(3, 1).Value, f.Dgv_MdRtuFc01(4, 1).Value})
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc16WriteFromGridWithCsvSaveAndLoad()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdRtuFc16Qty.Value = 2
            f.NmrUD_MdRtuFc16Address.Value = 20
            f.Dgv_MdRtuFc16(2, 1).Value = 111
            f.Dgv_MdRtuFc16(3, 1).Value = -2
            Click(f.Btn_MdRtuFc16SaveCsv)
            ' Changed after saving, so the load must restore -2.
            f.Dgv_MdRtuFc16(3, 1).Value = 0
            f.Txt_MdRtuFc16ReadFile.Text = SavedPath(f.Txt_MdRtuFc16SaveFileName)
            Click(f.Btn_MdRtuFc16ReadFile)
            Click(f.Btn_MdRtuFc16Write)
            ' Start 00 14 is 20, and the quantity is 00 02.
            Assert.StartsWith("01 10 00 14 00 02 ", f.Txt_RtuFc16ReceiMsg.Text)
            f.NmrUD_MdRtuFc03Address.Value = 20
            f.NmrUD_MdRtuFc03Qty.Value = 2
            Click(f.Btn_MdRtuFc03Read)
            Assert.Equal({111, -2}, {CInt(f.Dgv_MdRtuFc03(2, 1).Value), CInt(f.Dgv_MdRtuFc03(3, 1).Value)})
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc08LoopBackTest()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdRtuFc08SetValue.Value = &H1234
            Click(f.Btn_MdRtuFc08Write)
            ' Function 08 with subfunction 00 00 asks the slave to echo the data 12 34. A matching
            ' echo yields " Test ok".
            Assert.Equal("01 08 00 00 12 34 ED 7C ", f.Txt_RtuFc08SendMsg.Text)
            Assert.Equal(" Test ok", f.Txt_RtuFc08ErrorMsg.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub CrcAndCoilDecodingOnKnownFrames()
        ' 84 0A is the CRC of the six bytes 01 03 00 00 00 01, so the two trailing zero bytes, the
        ' CRC's slot, are left out of the sum.
        Assert.Equal(New Byte() {&H84, &HA}, Form_03_ModbusRtu01.CRC({1, 3, 0, 0, 0, 1, 0, 0}))
        Assert.Equal(New Byte() {&H92, &H30}, Form_03_ModbusRtu01.CRC({1, &H10, 0, 1, 0, 2, 4, 0, &HA, 1, 2, 0, 0}))
        ' Bits come out lowest first in each byte. 05 gives True, False, True and then five False,
        ' and 01 makes bit 8 True.
        Dim bits = Form_04_ModbusAscii01.AsciiConvertByteArrayToBooleanArray({&H5, &H1})
        Assert.Equal({True, False, True, False, False, False, False, False, True, False}, bits.Take(10))
    End Sub
End Class

''' <summary>Steps the Modbus form tests share.</summary>
Friend Module ModbusTestSteps
    ''' <summary>Brings the button's tab page to the front, as a user does, and clicks the button.</summary>
    Sub Click(b As Button)
        Dim p As Control = b
        ' The button must sit inside a TabPage, and the loop walks up to the nearest one. Only
        ' that page is selected, not any outer tab page.
        While Not TypeOf p Is TabPage
            p = p.Parent
        End While
        CType(p.Parent, TabControl).SelectedTab = p
        b.PerformClick()
    End Sub

    ''' <summary>The file a Save button wrote, from its name box ("save\X.csv  存檔完成").</summary>
    Function SavedPath(t As TextBox) As String
        ' The box reads as the path, then spaces, then the marker. Element 0 is the path, which
        ' therefore must contain no space.
        Return t.Text.Split(" "c)(0)
    End Function
End Module
