<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_09_PCinformation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because every control field below is Nothing until it
    ''' has created them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the designer
        ' components throws.
        Try
            ' When disposing is False the call comes from the finalizer, so other managed objects
            ' must not be touched, and components stays undisposed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Btn_office_ver As Button
    Friend WithEvents Btn_Get_Computer As Button
    Friend WithEvents Btn_GetMac As Button
    Friend WithEvents Btn_NTFS As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Txt_windows_info As TextBox
    Friend WithEvents Txt_msinfo32 As TextBox
    Friend WithEvents Btn_SystemSummary As Button
    Friend WithEvents Txt_NTFS As TextBox
    Friend WithEvents Txt_all As TextBox
    Friend WithEvents Label5 As Label
    ''' <summary>
    ''' Nothing calls RunWorkerAsync: Timer_Detect_Tick (also Btn_SystemSummary's click) calls the
    ''' DoWork handler directly, on the UI thread, so it may fill the controls.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    Private CpuId As String
    Private position As Integer = 1

End Class
