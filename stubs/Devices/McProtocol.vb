' Stands in for an FX3U-ENET-ADP answering MC protocol 1E frames in ASCII on 127.0.0.1:10000 (Form_07):
' sub(2) PC "FF" timer(4) device(4) head(8 hex) points(2 hex, 00 = 256) "00" data. Word read (01),
' bit read (00), bit write (02), word write (03) on the bits X Y M S TS CS and the words D R TN CN
' (CN 200 and up are 32-bit, low word first). Reply sub+80h, end code "00", data.
Class McProtocol
    ReadOnly Bits As New Dictionary(Of String, Boolean()), Words As New Dictionary(Of String, Integer())

    Sub New()
        For Each d In {"5820", "5920", "4D20", "5320", "5453", "4353"}
            Bits(d) = New Boolean(&H20000) {}
        Next
        For Each d In {"4420", "5220", "544E", "434E"}
            Words(d) = New Integer(&H10000) {}
        Next
    End Sub

    Sub Client(s As IO.Stream)
        Dim buf(4095) As Byte, n = s.Read(buf, 0, buf.Length)
        While n > 0
            Dim r = Text.Encoding.ASCII.GetBytes(Answer(Text.Encoding.ASCII.GetString(buf, 0, n)))
            s.Write(r, 0, r.Length)
            n = s.Read(buf, 0, buf.Length)
        End While
    End Sub

    Function Answer(q As String) As String
        Dim c = Convert.ToInt32(q.Substring(0, 2), 16), r = (c Or &H80).ToString("X2")
        SyncLock Me
            Try
                Dim dev = q.Substring(8, 4), head = Convert.ToInt32(q.Substring(12, 8), 16), n = Convert.ToInt32(q.Substring(20, 2), 16), d = ""
                If n = 0 Then n = 256
                For i = 0 To n - 1
                    Select Case c
                        Case 0 : d &= If(Bits(dev)(head + i), "1", "0")
                        Case 1 : d &= Word(dev, head, i).ToString("X4")
                        Case 2 : Bits(dev)(head + i) = q(24 + i) = "1"c
                        Case 3 : Word(dev, head, i, Convert.ToInt32(q.Substring(24 + 4 * i, 4), 16))
                        Case Else : Return r & "50"
                    End Select
                Next
                Return r & "00" & d & If(c = 0 AndAlso n Mod 2 = 1, "0", "")
            Catch
                Return r & "5B10"
            End Try
        End SyncLock
    End Function

    ' Word k of a read or write starting at head; a bit device gives 16 bits a word, bit 0 lowest.
    Function Word(dev As String, head As Integer, k As Integer, Optional v As Integer = -1) As Integer
        If Bits.ContainsKey(dev) Then
            For b = 0 To 15
                If v >= 0 Then Bits(dev)(head + 16 * k + b) = (v >> b And 1) = 1
                Word = Word Or If(Bits(dev)(head + 16 * k + b), 1 << b, 0)
            Next
            Return Word
        End If
        Dim big = dev = "434E" AndAlso head >= 200, i = If(big, head + k \ 2, head + k), sh = If(big, 16 * (k Mod 2), 0)
        If v >= 0 Then Words(dev)(i) = (Words(dev)(i) And Not (&HFFFF << sh)) Or (v << sh)
        Return Words(dev)(i) >> sh And &HFFFF
    End Function
End Class
