''' <summary>Form_07 (FX3U-ENET-ADP, MC protocol 1E ASCII) against the MC stand-in on 127.0.0.1:10000.</summary>
Public Class Form_07_FX3UENETADPTests
    Private Shared Function Shown() As Form_07_FX3UENETADP
        ' This is the My.Forms default instance, shared by every test in the class.
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_07_FX3UENETADP
        f.Show()
        ' IP and port are reset on each call, so a test that pointed the port at Peer does not
        ' affect the next one.
        f.Txt_IP.Text = "127.0.0.1"
        f.NumUD_PortNum.Value = 10000
        Return f
    End Function

    ''' <summary>
    ''' A peer on a free port of 127.0.0.1 that answers the request of each new connection with the
    ''' next reply, after the pause; a "|" in a reply splits it into TCP segments sent the pause apart.
    ''' Returns the port.
    ''' </summary>
    Private Shared Function Peer(pause As Integer, ParamArray replies() As String) As Integer
        ' Port 0 lets the system pick a free port, which is read back after Start.
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        ' The thread runs in the background, so an unfinished peer does not keep the test process
        ' alive.
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              For Each r In replies
                                                  Using c = l.AcceptTcpClient()
                                                      Dim buf(511) As Byte
                                                      ' One read of up to 512 bytes is taken as the
                                                      ' request, whatever its content.
                                                      c.GetStream().Read(buf, 0, buf.Length)
                                                      For Each p In r.Split("|"c)
                                                          ' The pause comes before every segment, so even a
                                                          ' single-segment reply is delayed; the timeout test
                                                          ' relies on this with a 6000 ms pause.
                                                          Threading.Thread.Sleep(pause)
                                                          c.GetStream().Write(Text.Encoding.ASCII.GetBytes(p), 0, p.Length)
                                                      Next
                                                      ' Waits for the client's next data or its close
                                                      ' before disposing the connection.
                                                      c.GetStream().Read(buf, 0, buf.Length)
                                                  End Using
                                              Next
                                          Catch
                                          End Try
                                          ' Runs after all replies are sent or after any socket
                                          ' error, which the empty Catch swallows.
                                          l.Stop()
                                      End Sub) With {.IsBackground = True}
        t.Start()
        Return CType(l.LocalEndpoint, Net.IPEndPoint).Port
    End Function

    ''' <summary>Brings the button's tab page to the front and clicks it, as a user does.</summary>
    Private Shared Sub Click(b As Button)
        Dim p As Control = b
        While p IsNot Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = p
            p = p.Parent
        End While
        b.PerformClick()
    End Sub

    <Fact>
    Public Sub WriteDOneAndTwoWordsThenReadThemBack()
        Ui.Run(Sub()
                   Dim f = Shown()
                   f.NumUD_Address_Write_D.Value = 100
                   f.RdBtn_write_D_2word.Checked = True
                   f.NumUD_value_D_2word.Value = 70000
                   Click(f.Btn_Write_D)
                   ' 70000 is 0x00011170, so the label shows the low word 1170 and then the high
                   ' word 0001. Together with the "00" taken from the output line, that gives
                   ' "0011700001".
                   Assert.Equal("0011700001", Right(f.LstOutput_D.Items(0).ToString, 2) & f.lbl_write_D_value_2word.Text)
                   f.NumUD_Address_D.Value = 100
                   Click(f.Btn_Read_D)
                   Assert.Equal("D  100", f.DGV_D_straight(1, 1).Value)
                   ' Column 3 holds the two-word value, read back as 70000.
                   Assert.Equal(70000, f.DGV_D_straight(3, 1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadsWordAndBitAreasIntoTheirGrids()
        Ui.Run(Sub()
                   Dim f = Shown()
                   ' Each read button is clicked in turn, with its page brought to the front
                   ' first.
                   For Each b In {f.Btn_Read_D8000, f.Btn_Read_R, f.Btn_Read_TN, f.Btn_Read_CN, f.Btn_Read_CN200, f.Btn_Read_X, f.Btn_Read_Y, f.Btn_Read_M8000}
                       Click(b)
                   Next
                   Assert.IsType(Of Double)(f.DGV_D8000(2, 1).Value)
                   Assert.Contains(f.DGV_TN(3, 1).Value, {"ON", "OFF"})
                   Assert.Contains(f.DGV_CN200(3, 1).Value, {"ON", "OFF"})
                   Assert.Contains(f.DGV_X(9, 1).Value, {"ON", "OFF"})
                   ' Row 9 covers X100 to X107, labelled from high to low.
                   Assert.Equal("X  107 ~  100", f.DGV_X(1, 9).Value)
                   ' 8000 in hex is 1F40, padded to eight digits.
                   Assert.Equal("00001F40", f.Lbl_Address_M8000.Text)
                   Dim before = Ui.Messages.Count
                   f.Lbl_Address_CN.Text = ""
                   ' BeginInvoke queues the CN click, so it runs when the UI thread next handles
                   ' messages, which happens while the M8000 read is still waiting. The CN address
                   ' label must still come out right with no error box.
                   f.BeginInvoke(New Action(Sub() Click(f.Btn_Read_CN))) ' clicked while the M8000 read waits for its reply
                   Click(f.Btn_Read_M8000)
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_Address_CN.Text = "00000000", 3000))
                   Assert.Equal(before, Ui.Messages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetMOnAndOffReadBackAndAddressRelabels()
        Ui.Run(Sub()
                   Dim f = Shown()
                   f.NumUD_Address_Write_M.Value = 37
                   Click(f.Btn_Write_M_ON)
                   f.NumUD_Address_M.Value = 37
                   ' The 8-bit block containing 37 is labelled "39 ~ 32". Column 4 is where the
                   ' test expects M37 after a read.
                   Assert.Equal("M  39 ~  32", f.DGV_M(1, 1).Value)
                   Click(f.Btn_Read_M)
                   Assert.Equal("ON", f.DGV_M(4, 1).Value)
                   Click(f.Btn_Write_M_OFF)
                   Click(f.Btn_Read_M)
                   Assert.Equal("OFF", f.DGV_M(4, 1).Value)
                   f.NumUD_Address_TN.Value = 10
                   ' With start 10, row 64 is 10 + 63 = 73.
                   Assert.Equal("TN 73", f.DGV_TN(1, 64).Value)
                   f.NumUD_Address_CS.Value = 5
                   ' With start 5, row 1 is labelled "CN 5".
                   Assert.Equal("CN 5", f.DGV_CS(1, 1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadsAReplyThatComesInTwoSegments()
        Ui.Run(Sub()
                   Dim f = Shown()
                   ' The reply arrives as two TCP segments 300 ms apart, and both cells are
                   ' expected ON only if the form joins them before decoding.
                   f.NumUD_PortNum.Value = Peer(300, "8100" & New String("0"c, 32) & "|" & New String("0"c, 28) & "8001")
                   Click(f.Btn_Read_Y)
                   Assert.Equal("ON", f.DGV_Y(9, 31).Value)
                   Assert.Equal("ON", f.DGV_Y(2, 32).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub AReadWithNoReplyInTheMonitoringTimeEndsInAnErrorBox()
        Ui.Run(Sub()
                   Dim f = Shown()
                   ' The reply comes 6000 ms after the request, so the form's wait ends first.
                   f.NumUD_PortNum.Value = Peer(6000, "8100" & New String("0"c, 256))
                   Dim before = Ui.Messages.Count, lines = f.LstOutput_R.Items.Count
                   Click(f.Btn_Read_R)
                   Assert.True(Ui.PumpUntil(Function() Ui.Messages.Count > before, 1000))
                   Assert.Contains("timed", Ui.Messages(Ui.Messages.Count - 1))
                   ' A failed read adds no line to the output list.
                   Assert.Equal(lines, f.LstOutput_R.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub TimerAndCounterStateListsMatchTheirGrids()
        Ui.Run(Sub()
                   Dim f = Shown()
                   ' The peer answers two connections in order: the first with the reply expected
                   ' for the timer values and the second with "8000" and the state bits for the TS
                   ' list.
                   f.NumUD_PortNum.Value = Peer(0, "8100" & New String("0"c, 256), "8000" & "0110" & New String("0"c, 60))
                   Click(f.Btn_Read_TN)
                   Dim states = f.LstOutput_TS.Items(f.LstOutput_TS.Items.Count - 1).ToString.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                   ' The 64 tokens of the last TS line must equal column 2 of DGV_TS row by row,
                   ' with "ON" as 1 and anything else as 0.
                   Assert.Equal(Enumerable.Range(1, 64).Select(Function(i) If(f.DGV_TS(2, i).Value = "ON", "1", "0")), states)
                   ' The counter read takes two connections as well, and its last CS line is
                   ' compared with 32 rows.
                   f.NumUD_PortNum.Value = Peer(0, "8100" & New String("0"c, 128), "8000" & "00001" & New String("0"c, 27))
                   Click(f.Btn_Read_CN)
                   states = f.LstOutput_CS.Items(f.LstOutput_CS.Items.Count - 1).ToString.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                   Assert.Equal(Enumerable.Range(1, 32).Select(Function(i) If(f.DGV_CS(2, i).Value = "ON", "1", "0")), states)
               End Sub)
    End Sub
End Class
