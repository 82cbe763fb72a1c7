' Plumbing of the stand-ins: a serial line's device end opened as a file, a TCP listener, and the
' check whether the program holds a line open (socat keeps both pty ends open itself).
Module Lines
    Declare Function readlink Lib "libc" (path As String, buf As Byte(), size As Integer) As Integer

    ' Reads the line; answer takes what it can from the bytes received so far and returns its reply,
    ' an empty reply when it sends none, or Nothing when it needs more bytes.
    Sub Serve(name As String, answer As Func(Of List(Of Byte), Byte()))
        Dim f As New IO.FileStream("/tmp/stubs/" & name, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
        Start(Sub()
                  Dim buf(4095) As Byte, got As New List(Of Byte)
                  Do
                      got.AddRange(buf.Take(f.Read(buf, 0, buf.Length)))
                      Dim r = answer(got)
                      While r IsNot Nothing
                          f.Write(r, 0, r.Length) : f.Flush()
                          r = answer(got)
                      End While
                      If got.Count > 512 Then got.Clear()
                  Loop
              End Sub)
    End Sub

    ' An instrument: one record a second, sent only while the program has the line open.
    Sub Send(name As String, record As Func(Of Byte()))
        Dim f As New IO.FileStream("/tmp/stubs/" & name, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
        Start(Sub()
                  Do
                      Threading.Thread.Sleep(1000)
                      Dim r = record()
                      If InUse(name) Then f.Write(r, 0, r.Length) : f.Flush()
                  Loop
              End Sub)
    End Sub

    Function InUse(name As String) As Boolean
        Dim pts = Link("/dev/" & name)
        For Each p In IO.Directory.GetDirectories("/proc")
            Try
                If IO.File.ReadAllText(p & "/comm").Trim() <> "socat" AndAlso IO.Directory.GetFiles(p & "/fd").Any(Function(fd) Link(fd) = pts) Then Return True
            Catch
            End Try
        Next
        Return False
    End Function

    Function Link(path As String) As String
        Dim b(255) As Byte, n = readlink(path, b, 256)
        Return Text.Encoding.ASCII.GetString(b, 0, Math.Max(n, 0))
    End Function

    Sub Listen(port As Integer, serve As Action(Of IO.Stream))
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, port)
        l.Server.SetSocketOption(Net.Sockets.SocketOptionLevel.Socket, Net.Sockets.SocketOptionName.ReuseAddress, True)
        l.Start()
        Start(Sub()
                  Do
                      Dim c = l.AcceptTcpClient()
                      c.NoDelay = True
                      Start(Sub()
                                Try
                                    serve(c.GetStream())
                                Catch
                                End Try
                                c.Close()
                            End Sub)
                  Loop
              End Sub)
    End Sub

    Sub Start(work As Threading.ThreadStart)
        Dim t As New Threading.Thread(work) With {.IsBackground = True}
        t.Start()
    End Sub
End Module
