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
    ''' Shared, so it can be called without a form instance; RtuPresetMultipleRegisters writes the
    ''' first two returned bytes into the frame's last two slots.
    ''' </summary>
    Friend Shared Function CRC(data As Byte()) As Byte()
        Return Form_02_Binary_Main.CRC(data)
    End Function

    ''' <summary>
    ''' Formats a sent frame for the send text boxes by passing it to the main binary form's shared
    ''' routine.
    ''' </summary>
    Private Function DisplayValue(values As Byte()) As String
        Return Form_02_Binary_Main.DisplayValue(values)
    End Function

    ''' <summary>
    ''' Received bytes go through a separate shared routine from sent ones.
    ''' </summary>
    Private Function DisplayReceiveValue(values As Byte()) As String
        Return Form_02_Binary_Main.DisplayReceiveValue(values)
    End Function

    ''' <summary>
    ''' Uses the ASCII form's converter, so RTU and ASCII replies turn bytes into booleans the same
    ''' way.
    ''' </summary>
    Private Function RTUConvertByteArrayToBooleanArray(values As Byte()) As Boolean()
        Return Form_04_ModbusAscii01.AsciiConvertByteArrayToBooleanArray(values)
    End Function


End Class
