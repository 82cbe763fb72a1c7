''' <summary>Form_41 against the text echo stand-in on 127.0.0.1:2300.</summary>
Public Class Form_41_TCPTests
    <Fact>
    Public Sub ConnectSendReceiveDisconnect()
        Ui.Run(Sub()
                   Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_41_TCP
                   f.Show()
                   f.txtIP.Text = "127.0.0.1"
                   f.txtPort.Text = "2300"
                   f.btnConnect.PerformClick()
                   ' The send button enables once the connection is made. On failure, the receive
                   ' text is the message.
                   Assert.True(Ui.PumpUntil(Function() f.btnSend.Enabled, 5000), f.txtReceive.Text)
                   f.txtSend.Text = "hello 中文"
                   ' With the tail box checked, CR LF is added to the text. The 8 characters plus
                   ' those 2 give the reported length of 10.
                   f.CheckBox_tail.Checked = True
                   f.btnSend.PerformClick()
                   Assert.True(Ui.PumpUntil(Function() f.txtReceive.Text.Contains("[接收:]"), 5000), f.txtReceive.Text)
                   Assert.Contains("[接收:]hello 中文" & vbCrLf & " [尾碼:0d0a (CRLF)]  [長度:10字元]", f.txtReceive.Text)
                   ' A second click on the same button disconnects it, which restores its caption
                   ' and disables sending.
                   f.btnConnect.PerformClick()
                   Assert.Equal("連線", f.btnConnect.Text)
                   Assert.False(f.btnSend.Enabled)
               End Sub)
    End Sub
End Class
