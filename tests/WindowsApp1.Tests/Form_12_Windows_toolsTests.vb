''' <summary>Form_12's tool buttons run through cmd.exe (the stand-in on PATH) and show the result or the error.</summary>
Public Class Form_12_Windows_toolsTests
    <Fact>
    Public Sub ToolButtonRunsItsCommandAndShowsTheError()
        Ui.Run(Sub()
                   Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_12_Windows_tools
                   f.Show()
                   f.Btn_calc.PerformClick()
                   Assert.Equal("calc", f.Txt_CMD_send.Text)
                   Assert.True(Ui.PumpUntil(Function() f.Txt_CMD_receive.Text.StartsWith("calc : "), 10000))
                   Assert.Contains("calc", f.Txt_CMD_receive.Text.Substring(7)) ' the shell's "not found" error
                   Assert.True(f.Gp_funtion.Enabled)
               End Sub)
    End Sub
End Class
