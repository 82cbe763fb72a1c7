Imports System.Threading.Thread
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Math
Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form


#Region "功能码04个数设置"
    '接收的数据
    '发送的数据
#End Region

#Region "功能码05写单个 线圈"
    '接收的数据
    '发送的数据
#End Region

#Region "功能码06写单个 保持寄存器"
    '接收的数据
    '发送的数据
#End Region

    ''' <summary>
    ''' CRC-16/Modbus (start FFFF, polynomial A001) over all but the two trailing CRC slots, low
    ''' byte first: the rule of Form_02_Binary_Main.CRC, which is Private there.
    ''' </summary>
    Friend Shared Function CRC(data As Byte()) As Byte()
        Dim crcValue As Integer = &HFFFF
        For i As Integer = 0 To data.Length - 3
            crcValue = crcValue Xor data(i)
            For j As Integer = 0 To 7
                crcValue = If((crcValue And 1) = 1, (crcValue >> 1) Xor &HA001, crcValue >> 1)
            Next
        Next
        Return {CByte(crcValue And &HFF), CByte(crcValue >> 8)}
    End Function

    ''' <summary>"XX " per byte, as Form_02_Binary_Main.DisplayValue (Private there).</summary>
    Private Function DisplayValue(values As Byte()) As String
        Return String.Concat(values.Select(Function(v) v.ToString("X2") & " "))
    End Function

    ''' <summary>As DisplayValue, without the spare last byte of the receive buffer.</summary>
    Private Function DisplayReceiveValue(values As Byte()) As String
        Return Mid(DisplayValue(values), 1, values.Length * 3 - 3)
    End Function

    Private Function RTUConvertByteArrayToBooleanArray(values As Byte()) As Boolean()
        Return Form_04_ModbusAscii01.AsciiConvertByteArrayToBooleanArray(values)
    End Function


End Class
