''' <summary>Form_08 (older FX programming port, reads only) against the FX stand-in on /dev/ttyS84.</summary>
Public Class Form_08_MitsubishiFXTests
    ''' <summary>
    ''' The port the FX device answers on. Opened selects it only when the port is closed, so a test
    ''' that switched to another line gets this one back on its next open.
    ''' </summary>
    Private Const Port As String = "/dev/ttyS84"

    Private Shared Function Opened() As Form_08_MitsubishiFX
        ' Uses the default instance, so the open port and the grids carry over from one test to
        ' the next.
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_08_MitsubishiFX
        f.Show()
        ' TabControl1's page is brought to the front first. Visible on a control reads False while
        ' any parent is hidden, so without this step the check below would not reflect whether the
        ' port is open.
        Dim page = CType(f.TabControl1.Parent, TabPage)
        CType(page.Parent, TabControl).SelectedTab = page
        ' TabControl1 shows only while the port is open (OpenAndCloseThePort checks this). Opening
        ' only when it is hidden avoids a second open, which shows the form's error box.
        If Not f.TabControl1.Visible Then
            f.CmbCOM.SelectedItem = Port
            f.BtnOpenComport.PerformClick()
        End If
        Return f
    End Function

    ''' <summary>Brings the button's tab pages to the front (showing the hidden terminal groups) and clicks it.</summary>
    Private Shared Sub Click(b As Button)
        ' Walks from the button up to the form, selecting each enclosing tab page and showing each
        ' GroupBox. PerformClick raises Click only for a selectable control, so a button on a
        ' hidden page or group would do nothing.
        Dim p As Control = b
        While p IsNot Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = p
            If TypeOf p Is GroupBox Then p.Visible = True
            p = p.Parent
        End While
        b.PerformClick()
    End Sub

    ''' <summary>Clicks a read button and waits until the reply is decoded (the read count in row 1 changes).</summary>
    Private Shared Sub Read(b As Button, grid As DataGridView)
        ' Taken before the click so that any change counts as a new decoded reply. Equals also
        ' copes with a header that is still Nothing.
        Dim before = grid.Rows(1).HeaderCell.Value
        Click(b)
        Assert.True(Ui.PumpUntil(Function() Not Equals(grid.Rows(1).HeaderCell.Value, before), 3000), b.Name)
    End Sub

    <Fact>
    Public Sub OpenAndCloseThePort()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Opening leaves the form on 9600 baud, 7 data bits, even parity and one stop
                   ' bit.
                   Assert.Equal("9600 7 Even One", String.Join(" ", f.CmbBaud.Text, f.CmbDataBit.Text, f.CmbParity.Text, f.CmbStopBit.Text))
                   Assert.True(f.TabControl1.Visible)
                   f.BtnCloseComport.PerformClick()
                   Assert.False(f.TabControl1.Visible)
                   ' Lets queued events from the close run before the test returns.
                   Ui.Pump(300)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadDIntoItsGrid()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.NmrUD_FX_Address_DD.Value = 0
                   f.NmrUD_FX_qty_DD.Value = 2
                   Read(f.Btn_FX_Read_DD, f.Dgv_FXReadDD)
                   ' The built request is checked exactly for address 0 and a count of 2.
                   Assert.Equal("0100004", f.Txt_send_DD.Text)
                   ' Row 2 holds the low word in column 2 and the high word in column 3.
                   Dim low = CInt(f.Dgv_FXReadDD(2, 2).Value), high = CInt(f.Dgv_FXReadDD(3, 2).Value)
                   ' The low word is masked to 16 bits so its sign does not spread. For example,
                   ' low = -1 and high = 1 give (1 << 16) Or &HFFFF = 131071. Without the mask,
                   ' the result would be -1.
                   Assert.Equal((high << 16) Or (low And &HFFFF), CInt(f.Dgv_FXReadDD(2, 4).Value))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadsEveryOtherAreaIntoItsGrid()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Each entry is a read button, its grid and the column whose row 1 must show ON
                   ' or OFF. The T grid is checked in column 2, the others in column 9.
                   For Each r In {(f.Btn_FX_Read_XX, f.Dgv_FXReadXX, 9), (f.Btn_FX_Read_YY, f.Dgv_FXReadYY, 9), (f.Btn_FX_Read_MM, f.Dgv_FXReadMM, 9),
                                  (f.Btn_FX_Read_SM, f.Dgv_FXReadSM, 9), (f.Btn_FX_Read_TT, f.Dgv_FXReadTT, 2), (f.Btn_FX_Read_CC, f.Dgv_FXReadCC, 9)}
                       Read(r.Item1, r.Item2)
                       Assert.Contains(r.Item2(r.Item3, 1).Value, {"ON", "OFF"})
                   Next
                   ' The word areas are checked by converting cell (2, 1). CInt throws on text
                   ' that is not a number, so the conversion itself is the real check.
                   For Each r In {(f.Btn_FX_Read_TEV, f.Dgv_FXReadTEV), (f.Btn_FX_Read_CEV, f.Dgv_FXReadCEV), (f.Btn_FX_Read_CCEV, f.Dgv_FXReadCCEV), (f.Btn_FX_Read_SpecialD, f.Dgv_FXReadSpecialD)}
                       Read(r.Item1, r.Item2)
                       Assert.IsType(Of Integer)(CInt(r.Item2(2, 1).Value))
                   Next
                   ' These are checked after all the reads, because each send box keeps the last
                   ' request for its own area.
                   Assert.StartsWith("00080", f.Txt_send_XX.Text)
                   Assert.StartsWith("00800", f.Txt_send_TEV.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ActiveBoxReadsAgainAndAddressRelabelsM()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Click(f.Btn_FX_Read_MM)
                   f.CheckBox_FXReadMM_Active.Checked = True
                   ' Checking an Active box starts repeated reads. The row 1 count must reach at
                   ' least 3 within 5 s.
                   Assert.True(Ui.PumpUntil(Function() Val(f.Dgv_FXReadMM.Rows(1).HeaderCell.Value) >= 3, 5000))
                   ' Turning another area's box on and off must not stop the M reads that are
                   ' still checked.
                   f.CheckBox_FXReadTEV_Active.Checked = True
                   f.CheckBox_FXReadTEV_Active.Checked = False
                   Dim reads = Val(f.Dgv_FXReadMM.Rows(1).HeaderCell.Value)
                   Assert.True(Ui.PumpUntil(Function() Val(f.Dgv_FXReadMM.Rows(1).HeaderCell.Value) > reads, 5000), "M polling goes on after another box is unchecked")
                   f.CheckBox_FXReadMM_Active.Checked = False
                   ' With the last Active box cleared, the one shared send timer is off.
                   Assert.False(f.Timer_all_send.Enabled)
                   ' Changing the address alone, with no read, relabels the grid. For 100, the
                   ' labels run from 103 down to 96.
                   f.NmrUD_FX_Address_MM.Value = 100
                   Assert.Equal(" M  103", f.Dgv_FXReadMM(2, 0).Value)
                   Assert.Equal("M  103 ~  96", f.Dgv_FXReadMM(1, 1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalOpenAgainWhileOpenKeepsThePortWorking()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.BtnCloseComport.PerformClick()
                   Ui.Pump(300)
                   ' Only this port is switched for the test. The next Opened call puts the FX
                   ' port back.
                   f.CmbCOM.SelectedItem = "/dev/ttyS80" ' the answering line, which sends back what it gets
                   f.BtnOpenComport.PerformClick()
                   ' The port object and the message count are kept, so the close and the new
                   ' messages can be checked later.
                   Dim port = f.RS232, n = Ui.Messages.Count
                   f.BtnOpenComport.PerformClick() ' the port is already open: the form's error box
                   ' Single fails unless exactly one new message appeared.
                   Assert.StartsWith("Error", Ui.Messages.Skip(n).Single())
                   Click(f.BtnClearReceive)
                   f.TxtSend_HEX.Text = "4344"
                   Click(f.BtnSend_Hex)
                   ' The echo comes back as hex pairs, each followed by a space.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceiveHex.Text = "43 44 ", 2000), f.TxtReceiveHex.Text)
                   Click(f.BtnClearReceive)
                   f.TxtReceive_2.Text = "" ' the echo went to the FX reply box too, which only a decoded reply clears
                   Click(f.BtnCloseComport)
                   Assert.False(port.IsOpen) ' the close released the port the first click opened
                   Ui.Pump(300)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalSendsFramesAndCalculates()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Click(f.BtnClearReceive)
                   Click(f.BtnSend_Text)
                   ' The checksum box is filled for the default text frame as it is sent.
                   Assert.Equal("74", f.Txt_checksum.Text)
                   ' The decoded reply box must match a dot, eight characters, a dot and two
                   ' characters.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceive_2.Text Like ".????????.??", 2000))
                   f.Text_send_modbusRTU_allmode.Text = "010300000014"
                   Click(f.Button_CRC_cal_allmode)
                   ' The CRC-16 of 010300000014 shows as high byte 45 and low byte C5.
                   Assert.Equal("45 C5", f.Label_CRC_16_H_contrary_allmode.Text & " " & f.Label_CRC_16_L_contrary_allmode.Text)
                   f.TextBox_send_ModbusAscii_allmode.Text = ":010300010001"
                   Click(f.Button_LRC_cal_allmode)
                   Assert.Equal("FA", f.Label_num3_allmode.Text)
                   Click(f.BtnClearReceive)
                   f.TxtSend_HEX.Text = "05"
                   Click(f.BtnSend_Hex)
                   ' A single byte 05 sent on the FX port is answered with 06.
                   Assert.True(Ui.PumpUntil(Function() f.TxtReceiveHex.Text = "06 ", 2000))
               End Sub)
    End Sub
End Class
