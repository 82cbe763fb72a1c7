' Stands in for the text (telnet-like) server of Form_41's TCP client (127.0.0.1:2300): it sends back
' every block of text it receives.
Module TextServer
    Sub Client(s As IO.Stream)
        Dim buf(4095) As Byte, n = s.Read(buf, 0, buf.Length)
        While n > 0
            s.Write(buf, 0, n)
            n = s.Read(buf, 0, buf.Length)
        End While
    End Sub
End Module
