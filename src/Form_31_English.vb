' Holds a form's state: a Windows Media Player instance, a speech synthesizer, counters starting
' at zero, and a user32 SendMessage import with the standard Win32 WM_APPCOMMAND volume codes it
' can carry. Dispose releases the designer container before the base form.
Imports WMPLib
Imports System.Speech.Synthesis

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form_31_English
    Inherits System.Windows.Forms.Form

    Dim playmp3 As WindowsMediaPlayer
    Dim Current_count As Integer = 0
    Dim total_sentence As Integer = 2728
    Private Const WM_APPCOMMAND As Long = &H319
    Private Const APPCOMMAND_VOLUME_UP As Long = &HA
    Private Const APPCOMMAND_VOLUME_DOWN As Long = &H9
    Private Const APPCOMMAND_VOLUME_MUTE As Long = &H8
    Dim position_x As Integer = 0
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (
    ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    ''' <summary>
    ''' Field initializers run before InitializeComponent, so the synthesizer exists before any
    ''' control does.
    ''' </summary>
    Dim synthesizer As New SpeechSynthesizer()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form release its handle even if disposing the components throws.
        Try
            ' Components stay Nothing when the designer adds none; finalizer calls pass disposing
            ' False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnSearch As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents DGV_Practise As DataGridView
    Friend WithEvents Rbn_Gender_Yating As RadioButton
    Friend WithEvents Rbn_Gender_Hanhan As RadioButton
    Friend WithEvents Rbn_Gender_Zhiwei As RadioButton
End Class
