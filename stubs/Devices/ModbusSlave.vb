' Memory and function codes of a Modbus slave (used by the RTU, ASCII and TCP stand-ins): 65536 coils
' and 65536 holding registers. Discrete inputs read back the coils and input registers the holding
' registers, as on a test rig whose outputs are wired to its inputs.
Class ModbusSlave
    ReadOnly Coils(65535) As Boolean, Regs(65535) As Integer

    ' Answers one PDU (function code first) with the reply PDU.
    Function Pdu(q As Byte()) As Byte()
        SyncLock Me
            Dim fc = q(0)
            If Not {1, 2, 3, 4, 5, 6, 8, 15, 16}.Contains(fc) Then Return {fc Or &H80, 1}
            Dim a = q(1) * 256 + q(2), n = q(3) * 256 + q(4), r As New List(Of Byte) From {fc}
            If fc = 5 OrElse fc = 6 Then n = 1
            If fc <> 8 AndAlso a + n > 65536 Then Return {fc Or &H80, 2}
            Select Case fc
                Case 1, 2
                    If n < 1 OrElse n > 2000 Then Return {fc Or &H80, 3}
                    r.Add((n + 7) \ 8)
                    For i = 0 To n - 1
                        If i Mod 8 = 0 Then r.Add(0)
                        If Coils(a + i) Then r(r.Count - 1) = r(r.Count - 1) Or (1 << (i Mod 8))
                    Next
                Case 3, 4
                    If n < 1 OrElse n > 125 Then Return {fc Or &H80, 3}
                    r.Add(2 * n)
                    For i = 0 To n - 1
                        r.Add(Regs(a + i) >> 8) : r.Add(Regs(a + i) And 255)
                    Next
                Case 5 : Coils(a) = q(3) = 255
                Case 6 : Regs(a) = q(3) * 256 + q(4)
                Case 15
                    For i = 0 To n - 1
                        Coils(a + i) = (q(6 + i \ 8) >> (i Mod 8) And 1) = 1
                    Next
                Case 16
                    For i = 0 To n - 1
                        Regs(a + i) = q(6 + 2 * i) * 256 + q(7 + 2 * i)
                    Next
                Case 8
                    Return q
            End Select
            Return If(fc < 5, r.ToArray(), q.Take(5).ToArray())
        End SyncLock
    End Function
End Class
