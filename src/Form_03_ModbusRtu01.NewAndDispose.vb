Imports System.ComponentModel
Imports System.IO.Ports
Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    ReadOnly DataGridColumn_show As Integer = 20            '數據表格控件 列的總數
    ReadOnly DataGridRow_show As Integer = 3                '數據表格控件 行的總數

    Private ModbusRtu_Connect_flag As Boolean = False

    Dim Active_time As Integer = 2000 '定時器周期  單位：ms
    ''' <summary>
    ''' In seconds, unlike Active_time, which is in milliseconds.
    ''' </summary>
    Dim Log_time As Integer = 60     'Log 周期  單位：s

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
