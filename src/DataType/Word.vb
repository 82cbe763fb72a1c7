Option Explicit On

Namespace DataType

    Public Class Word

        ''' <summary>
        ''' Takes the bytes in pairs, most significant first; an odd last byte is ignored.
        ''' </summary>
        Public Shared Function ToArray(ByVal bytes() As Byte) As UShort()
            Dim Thearray((bytes.Length \ 2) - 1) As UShort

            For i As Integer = 0 To (bytes.Length \ 2) - 1
                Thearray(i) = CUShort(bytes(2 * i)) * 256US + bytes(2 * i + 1)
            Next
            Return Thearray
        End Function

        ''' <summary>Gets the bytes of each word, most significant first.</summary>
        Public Shared Function ToByteArray(ByVal value() As UShort) As Byte()
            Dim ba As New ByteArray

            For Each w As UShort In value
                ba.Add(New Byte() {CByte(w >> 8), CByte(w And &HFF)})
            Next

            Return ba.array
        End Function

    End Class

End Namespace
