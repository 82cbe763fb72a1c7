Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private mReceiveByte As Integer = 0
    Private DataGridColumn_show As Integer = 11 'DataGrid Column(11)以下表示 , SetDeviceNumber
    Private DataGridColumn_show_DD As Integer = 20
    Private ReadYBit_time As Integer = 0 'YBit use get time
    Private ReadXBit_time As Integer = 0 'XBit use get time
    Private ReadMBit_time As Integer = 0 'MBit use get time
    Private ReadTBit_time As Integer = 0 'TBit use get time
    Private ReadCBit_time As Integer = 0 'CBit use get time
    Private ReadSMBit_time As Integer = 0 'SMBit use get time
    Private set_RowHeadersWidth As Integer = 40
    Private ReadTEV_time As Integer = 0 'TEV use get time
    Private ReadCEV_time As Integer = 0 'CEV use get time
    Private ReadCCEV_time As Integer = 0 'CCEV use get time
    Private ReadSpecialD_time As Integer = 0 'SpecialD use get time
    Private ReadDDWord_time As Integer = 0 'DataGrid DWord use get time

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
