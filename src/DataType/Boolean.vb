' Helpers for moving between bytes and single bits. ToArray and ToByteArray undo each other for
' whole bytes, and GetValue, SetBit and ClearBit work on one byte by bit position.
Option Explicit On

Namespace DataType

    Public Class [Boolean]
        Public Shared Function ToArray(ByVal value As Byte()) As Boolean()
            Dim a As New List(Of Boolean)
            ' BitArray puts each byte's lowest bit first, so byte 1 gives True then seven False.
            Dim b As New BitArray(value)

            For bit As Integer = 0 To b.Count - 1
                a.Add(b.Item(bit))
            Next

            Return a.ToArray
        End Function

        Public Shared Function ToByteArray(ByVal bits() As Boolean) As Byte()

            Dim l As Integer = bits.Length \ 8
            ' A partial group still needs its own byte, so 9 bits give 2 bytes.
            If bits.Length Mod 8 <> 0 Then l += 1
            ' This reverses the caller's array in place. With the final reverse of result, {1,2}
            ' round-trips through ToArray.
            Array.Reverse(bits)
            Dim result((l - 1)) As Byte
            Dim index As Integer = 0
            Dim Iteratie As Integer = 0

            For i As Integer = 0 To bits.Length - 1
                If bits(i) = True Then result(index) = result(index) Or CByte(1 << (7 - Iteratie))
                Iteratie += 1

                If Iteratie = 8 Then
                    Iteratie = 0
                    index += 1
                End If

            Next

            Array.Reverse(result)

            Return result

        End Function

        Public Shared Function GetValue(ByVal value As Byte, ByVal bit As Integer) As Boolean
            If (value And CInt(2 ^ bit)) <> 0 Then
                Return True
            Else
                Return False
            End If
        End Function

        Public Shared Function SetBit(ByVal Value As Byte, ByVal bit As Integer) As Byte
            ' bit must be 0 to 7, because CByte(2 ^ 8) overflows.
            Return Value Or CByte(2 ^ bit)
        End Function

        Public Shared Function ClearBit(ByVal Value As Byte, ByVal bit As Integer) As Byte
            Return Value And Not CByte(2 ^ bit)
        End Function

    End Class

End Namespace
