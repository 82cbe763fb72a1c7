''' <summary>
''' The terminals' receive workers read what is waiting, and on Windows an empty read returns at once. Under
''' Mono the pty shim gives them that: an idle line and a Close show no message box, and reading goes on.
''' </summary>
Public Class SerialIdleReadTests
    ''' <summary>The message boxes shown since the given count.</summary>
    Private Shared Function NewMessages(before As Integer) As String
        SyncLock Ui.Messages
            Return String.Join(" | ", Ui.Messages.Skip(before))
        End SyncLock
    End Function

    ''' <summary>Brings the button's tab pages to the front and clicks it, as a user does.</summary>
    Private Shared Sub Click(b As Button)
        Dim c As Control = b
        While c IsNot Nothing
            If TypeOf c Is TabPage Then DirectCast(c.Parent, TabControl).SelectedTab = c
            c = c.Parent
        End While
        b.PerformClick()
    End Sub

    <Fact>
    Public Sub TextModeStaysQuietWhileTheLineIsIdle()
        Ui.Run(Sub()
                   Dim before = Ui.Messages.Count
                   Dim f As New Form_02_Binary_Main()
                   f.Show()
                   f.rbn_UTF8.Checked = True
                   f.CmbCOM.SelectedItem = "/dev/ttyS80"
                   Click(f.BtnOpenComport)
                   Try
                       Ui.Pump(1500) ' longer than the worker's ReadTimeout of 1000 ms
                       f.TxtSend_Text.Text = "溫度"
                       Click(f.BtnSend_Text)
                       Assert.True(Ui.PumpUntil(Function() f.TxtReceive.Text.Contains("溫度"), 3000), f.TxtReceive.Text)
                   Finally
                       Click(f.BtnCloseComport)
                       f.Dispose() ' closing only hides it, and a hidden instance would stand in Form_00's test's way
                   End Try
                   Ui.Pump(300)
                   Assert.Equal("", NewMessages(before))
               End Sub)
    End Sub

    <Fact>
    Public Sub CloseEndsTheWaitingReaderAndReopenReadsAgain()
        Ui.Run(Sub()
                   Dim before = Ui.Messages.Count
                   Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_06_MitsubishiFX3U
                   f.Show()
                   If f.TabControl1.Visible Then Click(f.BtnCloseComport)
                   f.CmbCOM.SelectedItem = "/dev/ttyS83" ' ASCII encoding: the worker reads BytesToRead bytes, 0 when idle
                   For Each round In {1, 2, 3}
                       Click(f.BtnOpenComport)
                       Dim count = f.Dgv_FX3UReadD.Rows(0).HeaderCell.Value
                       Click(f.Btn_FX3UReadD)
                       Assert.True(Ui.PumpUntil(Function() Not Equals(f.Dgv_FX3UReadD.Rows(0).HeaderCell.Value, count), 3000), round & ": " & f.TxtReceive_2.Text)
                       If round = 2 Then f.Close() : f.Show() Else Click(f.BtnCloseComport) ' closing the form closes the port and hides it
                       Ui.Pump(300)
                   Next
                   Assert.Equal("", NewMessages(before))
               End Sub)
    End Sub
End Class
