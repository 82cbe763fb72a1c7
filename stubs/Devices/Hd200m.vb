' Stands in for an HD-200M blood-pressure monitor on /dev/ttyS85 (Form_02 HD-200M tab): each second a
' 30-byte block, 20 data bytes and 68 86 five times. The data carry its own changing readings and its
' clock, as hex digit pairs spread over the bytes the way the tab decodes them: byte 1 MAP; then
' SYS high | DIA low, DIA high | PLS low, PLS high | month low, month high | day low, day high |
' hour low, 0, hour high | minute low, minute high | SYS low.
Class Hd200m
    ReadOnly Rnd As New Random
    Dim Sys As Integer = 120, Dia As Integer = 80, Pls As Integer = 72

    Function Block() As Byte()
        Sys = Math.Min(180, Math.Max(90, Sys + Rnd.Next(-3, 4)))
        Dia = Math.Min(110, Math.Max(50, Dia + Rnd.Next(-2, 3)))
        Pls = Math.Min(120, Math.Max(50, Pls + Rnd.Next(-2, 3)))
        Dim t = Now, v = {Sys, Dia, Pls, t.Month, t.Day, t.Hour, t.Hour, t.Minute, Sys}
        Dim b As New List(Of Byte) From {(Sys + 2 * Dia) \ 3}
        For i = 0 To 7
            b.Add(If(i = 5, 0, (v(i) >> 4) * 16 + (v(i + 1) And 15)))
        Next
        b.AddRange(New Byte(10) {})
        For i = 1 To 5
            b.AddRange({CByte(&H68), CByte(&H86)})
        Next
        Return b.ToArray()
    End Function
End Class
