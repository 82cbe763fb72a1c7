''' <summary>Form_99's jobs on its default instance.</summary>
Public Class Form_99_PELLATIXTests
    <Fact>
    Public Sub FetchShowsTheCaughtErrorOffline()
        Ui.Run(Sub()
                   ' The My.Forms default instance, so both tests in this class act on the same
                   ' form.
                   Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_99_PELLATIX
                   f.Show()
                   f.btnFetchData.PerformClick() ' no network here: the download fails and the catch answers
                   Assert.Equal("無法取得股價資訊", f.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PinoutPanelNamesTheNinePins()
        Ui.Run(Sub()
                   Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_99_PELLATIX
                   f.Show()
                   f.TabControl1.SelectedTab = f.TabPage5
                   f.GroupBox_PELLATIX.Visible = True
                   f.GroupBox6.Visible = True
                   ' Line breaks inside a label become spaces, so a caption split over two lines
                   ' still matches a single string.
                   Dim texts = f.GroupBox6.Controls.OfType(Of Label).Select(Function(l) l.Text.Replace(vbCrLf, " ")).ToList
                   For Each pin In {"1_input DCD", "2  RXD", "3 TXD", "4_output DTR", "5 GND", "6_input DSR", "7_output RTS", "8_input CTS", "9_input RI"}
                       ' Each of the nine pin captions must begin a label; any text after the pin
                       ' name is allowed.
                       Assert.Contains(texts, Function(t) t.StartsWith("Pin " & pin))
                   Next
               End Sub)
    End Sub
End Class
