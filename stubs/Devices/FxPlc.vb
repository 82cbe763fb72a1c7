' Stands in for a Mitsubishi FX programming port: the FX3U's on /dev/ttyS83 (Form_06: E0 read, E1 write
' with 5-digit addresses, E7/E8 force) and an older FX's on /dev/ttyS84 (Form_08: 0 read, 1 write, 7/8
' force). Frames STX text ETX sum (2 hex of the text's character sum + 03h); a read is answered
' STX hex bytes ETX sum, a write or force ACK (06h), a bad frame NAK (15h), ENQ ACK. The memory is the
' port's byte map; a forced bit b lies at byte b\8 (FX3U: 8000h + b\8), bit b mod 8.
Class FxPlc
    ReadOnly Ext As Boolean, Mem() As Byte

    Sub New(ext As Boolean)
        Me.Ext = ext
        ReDim Mem(If(ext, &H7FFFF, &HFFFF))
    End Sub

    Function Answer(got As List(Of Byte)) As Byte()
        If got.Count = 0 Then Return Nothing
        If got(0) <> 2 Then
            Dim c = got(0)
            got.RemoveAt(0)
            Return If(c = 5, {CByte(6)}, {})
        End If
        Dim e = got.IndexOf(3)
        If e < 0 OrElse got.Count < e + 3 Then Return Nothing
        Dim t = Text.Encoding.ASCII.GetString(got.ToArray(), 1, e - 1), s = Text.Encoding.ASCII.GetString(got.ToArray(), e + 1, 2)
        got.RemoveRange(0, e + 3)
        Try
            If s <> Sum(t) OrElse Ext <> t.StartsWith("E") Then Return {&H15}
            t = t.Substring(If(Ext, 1, 0))
            Dim w = If(Ext AndAlso t(0) < "7"c, 5, 4), a = Convert.ToInt32(t.Substring(1, w), 16)
            Select Case t(0)
                Case "0"c
                    Dim d = String.Concat(Enumerable.Range(a, Convert.ToInt32(t.Substring(1 + w, 2), 16)).Select(Function(i) Mem(i).ToString("X2")))
                    Return Text.Encoding.ASCII.GetBytes(Chr(2) & d & Chr(3) & Sum(d))
                Case "1"c
                    For i = 0 To Convert.ToInt32(t.Substring(1 + w, 2), 16) - 1
                        Mem(a + i) = Convert.ToByte(t.Substring(3 + w + 2 * i, 2), 16)
                    Next
                Case "7"c, "8"c
                    Dim b = Convert.ToInt32(t.Substring(3, 2) & t.Substring(1, 2), 16), k = If(Ext, &H8000, 0) + b \ 8
                    Mem(k) = If(t(0) = "7"c, Mem(k) Or (1 << (b Mod 8)), Mem(k) And Not (1 << (b Mod 8)))
                Case Else
                    Return {&H15}
            End Select
            Return {6}
        Catch
            Return {&H15}
        End Try
    End Function

    Shared Function Sum(t As String) As String
        Return ((t.Sum(Function(c) AscW(c)) + 3) And 255).ToString("X2")
    End Function
End Class
