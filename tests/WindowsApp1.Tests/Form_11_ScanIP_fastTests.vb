''' <summary>Form_11's jobs on loopback (as root Mono pings through raw ICMP).</summary>
Public Class Form_11_ScanIP_fastTests
    ''' <summary>
    ''' Returns the shared default instance, so the scan results stay on the form between tests.
    ''' </summary>
    Private Shared Function Shown() As Form_11_ScanIP_fast
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_11_ScanIP_fast
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub ShowsThisPcsAddresses()
        Ui.Run(Sub()
                   Dim f = Shown()
                   f.Btn_CurrentIP.PerformClick()
                   ' The label text is prefixed, while the address itself goes to a separate box.
                   Assert.StartsWith("Current PC IP: ", f.Txt_ShowIPV4.Text)
                   ' The form's address must equal the first DNS address of this machine's name.
                   Assert.Equal(Net.Dns.GetHostByName(Environment.MachineName).AddressList(0).ToString, f.Txt_Current_IP.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ScansA24AndListsWhoAnswers()
        Ui.Run(Sub()
                   Dim f = Shown()
                   f.Txt_Scan_IP.Text = "127.0.0."
                   f.Btn_Scan.PerformClick()
                   ' A scan of the whole prefix ends when the label reads Finish. It may take up
                   ' to 60 s.
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_PC_IP3.Text = "Finish", 60000))
                   Assert.Contains("127.0.0.1  OK", f.Txt_IP_ok.Text)
                   ' The timeout list closes with a _Finish marker.
                   Assert.Contains("_Finish", f.Txt_IP_timeout.Text)
                   f.Txt_Scan_IP.Text = "null." ' the prefix the form shows when its subnet lookup failed
                   f.Btn_Scan.PerformClick()
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_PC_IP3.Text = "Finish", 60000))
                   ' Even with an unusable prefix, the scan finishes and re-enables its button.
                   Assert.True(f.Btn_Scan.Enabled)
                   Assert.Contains("null.255  TimeOut", f.Txt_IP_timeout.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PingsOneAddressAndLooksUpItsName()
        Ui.Run(Sub()
                   Dim f = Shown()
                   f.Txt_PingIP.Text = "127.0.0.1"
                   f.Btn_pingIP.PerformClick()
                   ' The single ping result has its exact spacing checked.
                   Assert.Equal("127.0.0.1   OK ", f.Txt_ShowPingIP.Text)
                   ' The name lookup goes to TextBox1, followed by a new line.
                   Assert.Equal(Net.Dns.GetHostEntry("127.0.0.1").HostName & Environment.NewLine, f.TextBox1.Text)
               End Sub)
    End Sub
End Class
