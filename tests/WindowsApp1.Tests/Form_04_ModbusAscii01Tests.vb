''' <summary>Form_04 (Modbus ASCII master) against the ASCII slave stand-in on /dev/ttyS82.</summary>
Public Class Form_04_ModbusAscii01Tests
    Private Const Port As String = "/dev/ttyS82"

    ''' <summary>Shows the form, opens the stand-in's port and enables the CSV options that the allow-list gates.</summary>
    Private Shared Function Opened() As Form_04_ModbusAscii01
        ' The default instance is shared between tests. A port left open keeps the open button
        ' disabled, and the open step is then skipped.
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_04_ModbusAscii01
        f.Show()
        If f.Btn_OpenAsciiCom.Enabled Then
            f.ComboBox_Asciicom.Text = Port
            f.Btn_OpenAsciiCom.PerformClick()
        End If
        For Each c As Control In {f.Btn_MdAsciiFc01SaveCsv, f.CkBox_MdAsciiFc04AutoSaveCsv, f.Btn_MdAsciiFc15SaveCsv, f.Btn_MdAsciiFc16SaveCsv}
            c.Enabled = True
        Next
        ' Saved files go under save\, and that folder must exist first.
        IO.Directory.CreateDirectory("save")
        Return f
    End Function

    <Fact>
    Public Sub OpenAndCloseThePort()
        Ui.Run(Sub()
            Dim f = Opened()
            Assert.True(f.TabControl1.Visible)
            f.Btn_CloseAsciiCom.PerformClick()
            Assert.False(f.TabControl1.Visible)
            Assert.True(f.Btn_OpenAsciiCom.Enabled)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc05CoilOnAndOffReadBackByFc01()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdAsciiFc05Address.Value = 3
            Click(f.Btn_MdAsciiFc05On)
            ' For the LRC, 01+05+00+03+FF+00 = 108 hex, whose low byte 08 has the two's complement
            ' F8. Received frames end with CR only.
            Assert.Equal(":01050003FF00F8" & vbCr, f.Txt_MdAsciiFc05ReceiveMsg.Text)
            f.NmrUD_MdAsciiFc01Address.Value = 0
            f.NmrUD_MdAsciiFc01Qty.Value = 8
            Click(f.Btn_MdAsciiFc01Read)
            Assert.Equal("ON", f.Dgv_MdAsciiFc01(5, 1).Value)
            Click(f.Btn_MdAsciiFc05Off)
            ' 01+05+00+03 = 09, so the LRC is F7.
            Assert.Equal(":010500030000F7" & vbCr, f.Txt_MdAsciiFc05ReceiveMsg.Text)
            Click(f.Btn_MdAsciiFc01Read)
            Assert.Equal("OFF", f.Dgv_MdAsciiFc01(5, 1).Value)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc02AndFc04ReadIntoTheirGrids()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdAsciiFc02Qty.Value = 4
            Click(f.Btn_MdAsciiFc02Read)
            ' Byte count 01, because four inputs fit in one byte.
            Assert.StartsWith(":010201", f.Txt_MdAsciiFc02ReceiveMsg.Text)
            Assert.Contains(f.Dgv_MdAsciiFc02(5, 1).Value, {"ON", "OFF"})
            f.NmrUD_MdAsciiFc04Qty.Value = 2
            Click(f.Btn_MdAsciiFc04Read)
            ' Byte count 04 for two registers.
            Assert.StartsWith(":010404", f.Txt_MdAsciiFc04ReceiveMsg.Text)
            Assert.IsType(Of Integer)(CInt(f.Dgv_MdAsciiFc04(3, 1).Value))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc06WriteReadBackByFc03()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdAsciiFc06Address.Value = 5
            f.NmrUD_MdAsciiFc06Value.Value = 1234
            Click(f.Btn_MdAsciiFc06Write)
            ' 1234 is 04 D2. Then 01+06+00+05+04+D2 = E2, so the LRC is 1E.
            Assert.Equal(":0106000504D21E" & vbCr, f.Txt_MdAsciiFc06ReceiveMsg.Text)
            f.NmrUD_MdAsciiFC03Address.Value = 5
            f.NmrUD_MdAsciiFC03Qty.Value = 1
            Click(f.Btn_MdAsciiFc03Read)
            ' Sent frames end with CR LF. The bytes 01+03+00+05+00+01 sum to 0A, so the LRC is F6.
            Assert.Equal(":010300050001F6" & vbCrLf, f.Txt_MdAsciiFc03SendMsg.Text)
            ' 01+03+02+04+D2 = DC, so the LRC is 24. The data 04 D2 is 1234.
            Assert.Equal(":01030204D224" & vbCr, f.Txt_MdAsciiFc03ReceiveMsg.Text)
            Assert.Equal(1234, CInt(f.Dgv_MdAsciiFc03(2, 1).Value))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc03ContinuousReadStopsAtTheCount()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdAsciiFc03RecordTimes.Value = 2
            f.CkBox_MdAsciiFc03Active.Checked = True
            ' The checkbox clears itself at the count, and the label ends with that count.
            Assert.True(PumpUntil(Function() Not f.CkBox_MdAsciiFc03Active.Checked, 6000))
            Assert.EndsWith("2", f.Lbl_MdAsciiFc03RecordTimesCurrently.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc02RecordAddsTimestampedRows()
        Ui.Run(Sub()
            Dim f = Opened()
            f.RdBtn_MdAsciiFc02Down.Checked = True
            f.NmrUD_MdAsciiFc02RecordTimes.Value = 2
            f.CkBox_MdAsciiFc02Log.Checked = True
            Assert.True(PumpUntil(Function() Not f.CkBox_MdAsciiFc02Log.Checked, 6000))
            ' The row header numbers the record, and column 1 holds its time with milliseconds.
            Assert.Equal("2", f.Dgv_MdAsciiFc02.Rows(2).HeaderCell.Value)
            Assert.Matches("\d+:\d+:\d+\.\d{3}", f.Dgv_MdAsciiFc02(1, 2).Value)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc01SaveCsvAndFc04AutoSave()
        Ui.Run(Sub()
            Dim f = Opened()
            Click(f.Btn_MdAsciiFc01Read)
            Click(f.Btn_MdAsciiFc01SaveCsv)
            Dim lines = IO.File.ReadAllLines(SavedPath(f.Txt_MdAsciiFc01SaveFileName))
            Assert.Matches("^\d+,.+,'[\d:]+\.\d{3},O", lines(2))
            f.NmrUD_MdAsciiFc04RecordTimes.Value = 1
            f.CkBox_MdAsciiFc04Log.Checked = True
            f.CkBox_MdAsciiFc04AutoSaveCsv.Checked = True
            ' Auto-save ends the name box with the completion marker once the file is written.
            Assert.True(PumpUntil(Function() f.Txt_MdAsciiFc04SaveFileName.Text.EndsWith("存檔完成"), 5000))
            f.CkBox_MdAsciiFc04Log.Checked = False
            ' The first data line belongs to record 1.
            Assert.StartsWith("1,", IO.File.ReadAllLines(SavedPath(f.Txt_MdAsciiFc04SaveFileName))(2))
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc15WriteFromGridWithCsvSaveAndLoad()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdAsciiFc15Address.Value = 10
            f.NmrUD_MdAsciiFc15Qty.Value = 3
            f.Dgv_MdAsciiFc15(2, 1).Value = "ON"
            f.Dgv_MdAsciiFc15(4, 1).Value = "ON"
            ' Column 97 lies far past the three coils in use. The save and the load must keep it
            ' too, though the write below sends only three coils.
            f.Dgv_MdAsciiFc15(97, 1).Value = "ON"
            Click(f.Btn_MdAsciiFc15SaveCsv)
            f.Dgv_MdAsciiFc15(4, 1).Value = "OFF"
            f.Txt_MdAsciiFc15ReadFile.Text = SavedPath(f.Txt_MdAsciiFc15SaveFileName)
            Click(f.Btn_MdAsciiFc15ReadFile)
            Assert.Equal("ON", f.Dgv_MdAsciiFc15(4, 1).Value)
            Assert.Equal("ON", f.Dgv_MdAsciiFc15(97, 1).Value)
            Click(f.Btn_MdAsciiFc15Write)
            ' Coils 10 ON, 11 OFF and 12 ON pack lowest first into binary 101 = 05, with byte
            ' count 01. Then 01+0F+00+0A+00+03+01+05 = 23 hex, so the LRC is DD.
            Assert.Equal(":010F000A00030105DD" & vbCrLf, f.Txt_MdAsciiFc15SendMsg.Text)
            f.NmrUD_MdAsciiFc01Address.Value = 10
            f.NmrUD_MdAsciiFc01Qty.Value = 3
            Click(f.Btn_MdAsciiFc01Read)
            Assert.Equal({"ON", "OFF", "ON"}, {f.Dgv_MdAsciiFc01(2, 1).Value, f.Dgv_MdAsciiFc01(3, 1).Value, f.Dgv_MdAsciiFc01(4, 1).Value})
        End Sub)
    End Sub

    <Fact>
    Public Sub Fc16WriteFromGridWithCsvSaveAndLoad()
        Ui.Run(Sub()
            Dim f = Opened()
            f.NmrUD_MdAsciiFc16Qty.Value = 2
            f.NmrUD_MdAsciiFc16Address.Value = 20
            f.Dgv_MdAsciiFc16(2, 1).Value = 111
            f.Dgv_MdAsciiFc16(3, 1).Value = -2
            Click(f.Btn_MdAsciiFc16SaveCsv)
            ' Changed after saving, so the load must restore -2.
            f.Dgv_MdAsciiFc16(3, 1).Value = 0
            f.Txt_MdAsciiFc16ReadFile.Text = SavedPath(f.Txt_MdAsciiFc16SaveFileName)
            Click(f.Btn_MdAsciiFc16ReadFile)
            Click(f.Btn_MdAsciiFc16Write)
            ' The reply echoes start 0014 and quantity 0002. Then 01+10+00+14+00+02 = 27 hex, so
            ' the LRC is D9.
            Assert.Equal(":011000140002D9" & vbCr, f.Txt_MdAsciiFc16ReceiveMsg.Text)
            f.NmrUD_MdAsciiFC03Address.Value = 20
            f.NmrUD_MdAsciiFC03Qty.Value = 2
            Click(f.Btn_MdAsciiFc03Read)
            Assert.Equal({111, -2}, {CInt(f.Dgv_MdAsciiFc03(2, 1).Value), CInt(f.Dgv_MdAsciiFc03(3, 1).Value)})
        End Sub)
    End Sub
End Class
