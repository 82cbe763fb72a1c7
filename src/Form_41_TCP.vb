' Connects a form to a TCP server at a typed host and port, sends typed text, and logs sent and
' received data with timestamps. The connect button toggles between connecting and disconnecting,
' with isConnected, client and stream as shared state. After connecting, StartReceiveAsync reads
' until the peer closes or an error occurs. ResetConnection is the one teardown path for
' disconnect, failure, remote close and form closing.
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading.Tasks

Public Class Form_41_TCP

    Private client As TcpClient
    Private stream As NetworkStream
    ''' <summary>
    ''' Gates the receive loop; clearing it stops the loop after its current read returns.
    ''' </summary>
    Private isConnected As Boolean = False

    Private Sub AppendReceiveText(text As String)
        txtReceive.AppendText(Environment.NewLine & $"{DateTime.Now:HH:mm:ss} - {text}")
    End Sub

    ''' <summary>
    ''' Closes the stream, then the client, and returns the controls to their unconnected state; the
    ''' connect path replaces both fields with new objects.
    ''' </summary>
    Private Sub ResetConnection()
        isConnected = False
        If stream IsNot Nothing Then stream.Close()
        If client IsNot Nothing Then client.Close()
        btnConnect.Text = "連線"
        btnSend.Enabled = False
        txtIP.Enabled = True
        txtPort.Enabled = True
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ResetConnection()
    End Sub

    Private Async Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        If Not isConnected Then
            Try
                Dim ip = txtIP.Text.Trim()
                ' A non-numeric port throws here and lands in the Catch, which logs the error and
                ' resets.
                Dim port = Convert.ToInt32(txtPort.Text.Trim())
                AppendReceiveText($"正在連線至 {ip}:{port}...")
                client = New TcpClient()
                Await client.ConnectAsync(ip, port)
                stream = client.GetStream()
                isConnected = True
                btnConnect.Text = "斷線"
                btnSend.Enabled = True
                txtIP.Enabled = False
                txtPort.Enabled = False
                AppendReceiveText("連線成功！")
                ' Not awaited, so the click handler returns while the read loop keeps running; its
                ' continuations resume on the UI thread, so it can update controls directly.
                StartReceiveAsync()
            Catch ex As Exception
                AppendReceiveText($"連線失敗: {ex.Message}")
                ResetConnection()
            End Try
        Else
            ResetConnection()
            AppendReceiveText("已主動中斷連線。")
        End If
    End Sub

    Private Async Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        If stream IsNot Nothing AndAlso stream.CanWrite Then
            Try
                Dim message As String

                If CheckBox_tail.Checked Then
                    ' 如果 CheckBox_tail 已勾選，添加 CR LF
                    message = txtSend.Text & vbCrLf
                Else
                    ' 如果未勾選，不添加任何尾碼
                    message = txtSend.Text
                End If
                Dim data = Encoding.UTF8.GetBytes(message)
                Await stream.WriteAsync(data, 0, data.Length)
                AppendReceiveText($"[發送]: {message}")
            Catch ex As Exception
                AppendReceiveText($"發送失敗: {ex.Message}")
            End Try
        End If
    End Sub

    Private Async Function StartReceiveAsync() As Task
        ' New Byte(1024) sets the upper index to 1024, so each read takes at most 1025 bytes.
        Dim buffer As Byte() = New Byte(1024) {}

        Try
            While isConnected AndAlso stream IsNot Nothing
                Dim bytesRead = Await stream.ReadAsync(buffer, 0, buffer.Length)

                If bytesRead = 0 Then
                    AppendReceiveText("遠端伺服器已中斷連線。")
                    ResetConnection()
                    Exit While
                End If

                ' 解码接收的数据
                Dim receivedText As String = Encoding.UTF8.GetString(buffer, 0, bytesRead)
                ' Counts characters, not bytes: a three-byte UTF-8 character adds 1.
                Dim receivedLength As Integer = receivedText.Length ' 获取接收数据的长度

                ' 提取尾碼資訊
                Dim tailInfo As String = ""
                ' CRLF is tested first so that an ending of 0D 0A is not reported as a lone LF;
                ' for a read ending 41 0D 0A the tail shows 0d0a (CRLF), and for one ending 41 it
                ' shows 41.
                If bytesRead >= 2 AndAlso buffer(bytesRead - 2) = 13 AndAlso buffer(bytesRead - 1) = 10 Then
                    tailInfo = "0d0a (CRLF)" ' 如果末尾是 CRLF，显示 0x0D0A
                ElseIf bytesRead >= 1 AndAlso buffer(bytesRead - 1) = 13 Then
                    tailInfo = "0d (CR)" ' 如果末尾是 CR，显示 0x0D
                ElseIf bytesRead >= 1 AndAlso buffer(bytesRead - 1) = 10 Then
                    tailInfo = "0a (LF)" ' 如果末尾是 LF，显示 0x0A
                ElseIf bytesRead >= 1 Then
                    tailInfo = buffer(bytesRead - 1).ToString("x2") ' 显示最后一个字节的十六进制值
                Else
                    tailInfo = "無" ' 没有末尾信息
                End If

                ' 构建输出信息
                Dim logMessage As String = $"[接收:]{receivedText} [尾碼:{tailInfo}]  [長度:{receivedLength}字元]"
                AppendReceiveText(logMessage)
            End While
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            ' An ObjectDisposedException, as when the stream is closed under a pending read, is
            ' caught above with no message; any other error is logged and tears the connection
            ' down.
            AppendReceiveText($"接收發生錯誤: {ex.Message}")
            ResetConnection()
        End Try
    End Function


End Class
