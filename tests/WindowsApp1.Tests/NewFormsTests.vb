''' <summary>The forms Form_00_index opens that the first commit did not define: Form_10_CMD, Form_91_XMLtest, Form_stock_goodinfo
''' (Form_GoogleMap01's WebBrowser has no engine under Mono, so its navigation cannot be seen here).</summary>
Public Class NewFormsTests
    <Fact>
    Public Sub CmdRunsTheTypedCommandAndShowsItsOutputAndError()
        Ui.Run(Sub()
                   Dim f As New Form_10_CMD()
                   f.Show()
                   ' The cmd separator & runs a command that prints and one that fails, so both
                   ' standard output and error text reach the box.
                   f.Txt_CMD_send.Text = "echo hello & nosuchcmd_x"
                   f.Btn_only_CMD.PerformClick()
                   ' The button is disabled while the command runs. Waiting until it is enabled
                   ' again and text has arrived marks the end of the run.
                   Assert.True(Ui.PumpUntil(Function() f.Btn_only_CMD.Enabled AndAlso f.Txt_CMD_receive.Text <> "", 10000))
                   Assert.StartsWith("> echo hello & nosuchcmd_x" & vbCrLf & "hello", f.Txt_CMD_receive.Text)
                   ' "> echo hello & nosuchcmd_x" is 26 characters plus 2 for CRLF, so starting at
                   ' 30 skips the echoed command. The match must then come from the error output.
                   Assert.Contains("nosuchcmd_x", f.Txt_CMD_receive.Text.Substring(30))
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub XmlTestShowsTheElementTree()
        Ui.Run(Sub()
                   Dim f As New Form_91_XMLtest()
                   f.Show()
                   f.Btn_Parse.PerformClick()
                   Dim root = f.TreeView_XML.Nodes(0)
                   ' The root node shows the element name with its attribute.
                   Assert.Equal("plc name=""FX3U""", root.Text)
                   Assert.Equal({"port = COM1", "baud = 9600"}, root.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub GoodinfoFetchesTheStocksPage()
        Ui.Run(Sub()
                   ' The form appends the stock code 2330 to the URL prefix, so the page must be
                   ' named goodinfo_2330.
                   Dim page = IO.Path.Combine(IO.Path.GetTempPath(), "goodinfo_2330")
                   IO.File.WriteAllText(page, "<title>2330 台積電</title>")
                   Dim f As New Form_stock_goodinfo()
                   f.Show()
                   f.Txt_Url.Text = New Uri(IO.Path.GetTempPath()).AbsoluteUri & "goodinfo_" ' a local page stands for the site
                   f.btnFetchData.PerformClick()
                   ' The box shows the fetched page text unchanged.
                   Assert.Equal("<title>2330 台積電</title>", f.TextBox1.Text)
                   f.Dispose()
               End Sub)
    End Sub
End Class
