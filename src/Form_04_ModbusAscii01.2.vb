Imports System.IO.Ports


Partial Public Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    ''' <summary>
    ''' Modbus ASCII frames end with CR LF; this is that terminator.
    ''' </summary>
    Private ReadOnly Trailer As String = $"{vbCr}{vbLf}"

    '•──── ✧ ────• DataGridView • ∙ ──── ☙ ──●

    '▓▓▓▓▓▓▓ 07 參數設定 ▓▓▓▓▓▓▓


    Private ReadOnly DataGridColumn_show As Integer = 20
    Private ReadOnly DataGridRow_show As Integer = 3


    '▓▓▓▓▓▓▓ 13 Modbus主站_背景工作 ▓▓▓▓▓▓▓
    Private ModbusAscii_Connect_flag As Boolean = False

    Private Active_time As Integer = 2000 'Modbus主站讀頁面更新時間
    Private Log_time As Integer = 60 'metro_tile_07_Com_Log顯示更新時間

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on explicit disposal, because managed objects must not be
            ' touched from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still released even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
