Public Class Form_10_CMD

    Private Sub Form_10_CMD_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True ' 取消關閉動作
        Me.Hide()
        Form_00_index.Show()
    End Sub

    ''' <summary>
    ''' Runs the typed text through cmd.exe /c, as Form_12's Send does, and appends what the command
    ''' writes to its output and its error stream. The window stays responsive while it runs.
    ''' </summary>
    Private Async Sub Btn_only_CMD_Click(sender As Object, e As EventArgs) Handles Btn_only_CMD.Click
        Try
            Btn_only_CMD.Enabled = False
            Dim command As String = Txt_CMD_send.Text
            Dim ps As New ProcessStartInfo("cmd.exe", "/c " & command)
            ps.RedirectStandardOutput = True
            ps.RedirectStandardError = True
            ps.UseShellExecute = False
            ps.CreateNoWindow = True ' 隱藏命令視窗
            Dim proc As Process = Process.Start(ps)
            Dim output As Task(Of String) = proc.StandardOutput.ReadToEndAsync()
            Dim errors As String = Await proc.StandardError.ReadToEndAsync()
            Txt_CMD_receive.AppendText("> " & command & vbCrLf & Await output & errors & vbCrLf)
            proc.Dispose()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Btn_only_CMD.Enabled = True
    End Sub
End Class
