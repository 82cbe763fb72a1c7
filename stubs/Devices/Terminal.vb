' Stands in for the device at the end of a terminal's line (/dev/ttyS80: Form_01, Form_02 Binary and
' AllMode, Form_06/08 terminal parts, Form_21): it sends back every byte it receives.
Module Terminal
    Function Answer(got As List(Of Byte)) As Byte()
        If got.Count = 0 Then Return Nothing
        Dim r = got.ToArray()
        got.Clear()
        Return r
    End Function
End Module
