' Stands in for a Modbus RTU slave on /dev/ttyS81 (Form_02 RTU tab and "03" log page, Form_03; also
' Form_01/02/21 RTU sends): frames [station, PDU, CRC low, CRC high], every station but 0 answered.
Class ModbusRtu
    ReadOnly Slave As New ModbusSlave

    Function Answer(got As List(Of Byte)) As Byte()
        While got.Count >= 8
            Dim n = If(got(1) = 15 OrElse got(1) = 16, 9 + got(6), 8)
            If got.Count < n Then Return Nothing
            Dim f = got.Take(n).ToArray()
            If Crc(f, n - 2) = f(n - 2) + 256 * f(n - 1) Then
                got.RemoveRange(0, n)
                If f(0) = 0 Then Return {}
                Dim r = {f(0)}.Concat(Slave.Pdu(f.Skip(1).Take(n - 3).ToArray())).ToArray()
                Dim c = Crc(r, r.Length)
                Return r.Concat({CByte(c And 255), CByte(c >> 8)}).ToArray()
            End If
            got.RemoveAt(0)
        End While
        Return Nothing
    End Function

    Shared Function Crc(b As Byte(), n As Integer) As Integer
        Dim c = &HFFFF
        For i = 0 To n - 1
            c = c Xor b(i)
            For k = 1 To 8
                c = If((c And 1) = 1, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function
End Class
