' Stands in for a Modbus TCP server on 127.0.0.1:502 (Form_02 TCP tab, Form_05, Form_88): any unit id,
' transaction and unit id echoed, each reply whole in one write.
Class ModbusTcp
    ReadOnly Slave As New ModbusSlave

    Sub Client(s As IO.Stream)
        Dim h(5) As Byte
        While Fill(s, h)
            Dim q(h(4) * 256 + h(5) - 1) As Byte
            If Not Fill(s, q) Then Exit While
            Dim p = Slave.Pdu(q.Skip(1).ToArray())
            Dim r = h.Take(4).Concat({CByte((p.Length + 1) >> 8), CByte((p.Length + 1) And 255), q(0)}).Concat(p).ToArray()
            s.Write(r, 0, r.Length)
        End While
    End Sub

    Shared Function Fill(s As IO.Stream, b As Byte()) As Boolean
        Dim n = 0
        While n < b.Length
            Dim k = s.Read(b, n, b.Length - n)
            If k = 0 Then Return False
            n += k
        End While
        Return True
    End Function
End Class
