Option Explicit On

Namespace DataType

    ''' <summary>Used to create byte arrays on the run</summary>
    Public Class ByteArray
        ''' <summary>Contains the list of bytes</summary>
        Private list As New List(Of Byte)

        ''' <summary>The raw byte array</summary>
        Public ReadOnly Property array() As Byte()
            Get
                ' Each call returns a new copy, so changing it leaves the list untouched.
                Return list.ToArray
            End Get
        End Property

        ''' <summary>Creates a new byte array</summary>
        Public Sub New()
            list = New List(Of Byte)
        End Sub

        ''' <summary>Creates a new byte array</summary>
        Public Sub New(ByVal size As Integer)
            ' Size only reserves capacity, so the array still starts empty.
            list = New List(Of Byte)(size)
        End Sub

        ''' <summary>Clears all data from the byte array.</summary>
        Public Sub Clear()
            list = New List(Of Byte)
        End Sub

        ''' <summary>Add a byte to the byte array</summary>
        ''' <param name="item">Byte that will be added</param>
        Public Sub Add(ByVal item As Byte)
            list.Add(item)
        End Sub

        ''' <summary>Add a byte array to the byte array</summary>
        ''' <param name="items">Byte array that will be added</param>
        Public Sub Add(ByVal items As Byte())
            ' Nothing here raises ArgumentNullException from AddRange.
            list.AddRange(items)
        End Sub
    End Class

End Namespace
