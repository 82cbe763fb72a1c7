' Converts between Integers and 4-byte groups in reversed BitConverter order, which is big-endian
' on little-endian machines. FromBytes instead reads its arguments lowest byte first. CDWord folds
' values above Integer range back into it.
Option Explicit On
Imports System.Text

Namespace DataType

    Public Class DInt

        ''' <summary>Converts bytes to an integer.</summary>
        ''' <returns>Integer</returns>
        Public Shared Function FromByteArray(ByVal bytes As Byte()) As Integer
            ' This reverses the caller's array in place and then reads its first four bytes, so at
            ' least four bytes are needed.
            Array.Reverse(bytes)
            Return BitConverter.ToInt32(bytes, 0)
        End Function

        ''' <summary>
        ''' Converts four bytes to an integer.
        ''' </summary>
        ''' <param name="v1">Byte.</param>
        ''' <param name="v2">Byte.</param>
        ''' <param name="v3">Byte.</param>
        ''' <param name="v4">Byte.</param>
        ''' <returns>Integer.</returns>
        Public Shared Function FromBytes(ByVal v1 As Byte,
                                         ByVal v2 As Byte,
                                         ByVal v3 As Byte,
                                         ByVal v4 As Byte) As Integer
            ' The sum is a Double, so 0,1,0,0 gives 256. A v4 above 127 exceeds Integer range, and
            ' the conversion on return then fails.
            Return v1 + (v2 * (2 ^ 8)) + (v3 * (2 ^ 16)) + (v4 * (2 ^ 24))
        End Function

        ''' <summary>Gets the byte representation of an integer.</summary>
        ''' <param name="value">Integer</param>
        ''' <returns>Byte()</returns>
        Public Shared Function ToByteArray(ByVal value As Integer) As Byte()
            Dim temp As Byte()
            temp = BitConverter.GetBytes(value)
            ' For example, 258 becomes {0,0,1,2}, the order that FromByteArray reads back.
            Array.Reverse(temp)
            Return temp
        End Function

        Public Shared Function ToByteArray(ByVal value() As Integer) As Byte()
            Dim ba As New ByteArray

            For Each i As Integer In value
                ba.Add(ToByteArray(i))
            Next

            Return ba.array
        End Function

        Public Shared Function ToArray(ByVal bytes() As Byte) As Integer()
            ' Any one to three bytes left over at the end are ignored, and an empty input gives an
            ' empty array.
            Dim Thearray((bytes.Length \ 4) - 1) As Integer

            Dim p As Integer = 0

            For i As Integer = 0 To (bytes.Length \ 4) - 1
                ' Increment(p) - 1 yields p before it advances, so each group takes the next four
                ' bytes in order. The new array shields the input from the reverse.
                Thearray(i) = FromByteArray(New Byte() {bytes(System.Threading.Interlocked.Increment(p) - 1),
                                                        bytes(System.Threading.Interlocked.Increment(p) - 1),
                                                        bytes(System.Threading.Interlocked.Increment(p) - 1),
                                                        bytes(System.Threading.Interlocked.Increment(p) - 1)})

            Next
            Return Thearray
        End Function

        Public Shared Function CDWord(ByVal value As Long) As Integer
            ' Values from 2147483648 to 4294967295 become value - 4294967296. For example,
            ' 4294967295 goes to 2147483647, then 1, then -1.
            If value > 2147483647 Then
                value -= 2147483648
                value = 2147483648 - value
                value = value * -1
            End If

            Return value
        End Function

    End Class

End Namespace
