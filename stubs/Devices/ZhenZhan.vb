' Stands in for a ZhenZhan meter on /dev/ttyS86 (Form_02 ZhenZhan tab): each second a 91-character
' record of its ten current readings, each a signed 7-character field followed by ", ", then CR.
Class ZhenZhan
    ReadOnly Rnd As New Random, Values() As Integer = {70000, 70000, 70000, -40, 60000, 60000, 60000, -40, 20, -20}

    Function Record() As Byte()
        Dim s = ""
        For i = 0 To 9
            Values(i) = Math.Min(9999999, Math.Max(-999999, Values(i) + Rnd.Next(-50, 51)))
            s &= If(Values(i) < 0, "-" & (-Values(i)).ToString("000000"), Values(i).ToString("0000000")) & ", "
        Next
        Return Text.Encoding.ASCII.GetBytes(s & vbCr)
    End Function
End Class
