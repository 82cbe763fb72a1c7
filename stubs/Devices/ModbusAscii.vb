' Stands in for a Modbus ASCII slave on /dev/ttyS82 (Form_04; also Form_02/06 ASCII sends): lines
' ":" + hex(station, PDU, LRC) + CR LF, every station but 0 answered, uppercase hex.
Class ModbusAscii
    ReadOnly Slave As New ModbusSlave

    Function Answer(got As List(Of Byte)) As Byte()
        Dim e = got.IndexOf(10)
        If e < 0 Then Return Nothing
        Dim line = Text.Encoding.ASCII.GetString(got.ToArray(), 0, e).Trim()
        got.RemoveRange(0, e + 1)
        Try
            Dim h = line.Substring(line.IndexOf(":"c) + 1)
            Dim f = Enumerable.Range(0, h.Length \ 2).Select(Function(i) Convert.ToByte(h.Substring(2 * i, 2), 16)).ToArray()
            If f(0) = 0 OrElse f.Sum(Function(b) CInt(b)) Mod 256 <> 0 Then Return {}
            Dim r = {f(0)}.Concat(Slave.Pdu(f.Skip(1).Take(f.Length - 2).ToArray())).ToList()
            r.Add((256 - r.Sum(Function(b) CInt(b)) Mod 256) Mod 256)
            Return Text.Encoding.ASCII.GetBytes(":" & String.Concat(r.Select(Function(b) b.ToString("X2"))) & vbCrLf)
        Catch
            Return {}
        End Try
    End Function
End Class
