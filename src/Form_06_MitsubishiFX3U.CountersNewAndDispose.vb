' Declares the form's integer counters and grid column settings, builds the designer controls when
' the form is constructed, and releases the designer's component container when the form is
' disposed.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Reflection.Emit

Partial Public Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    Dim mReceiveByte As Integer = 0
    Dim DataGridColumn_show As Integer = 10
    Dim DataGridColumn_show_DD As Integer = 19
    Dim DataGridColumn_show_RWord As Integer = 3
    Dim ReadYBit_time As Integer = 0
    Dim ReadXBit_time As Integer = 0
    Dim ReadMBit_time As Integer = 0
    Dim ReadTBit_time As Integer = 0
    Dim ReadCBit_time As Integer = 0
    Dim ReadSMBit_time As Integer = 0
    Dim ReadTEV_time As Integer = 0
    Dim ReadCEV_time As Integer = 0
    Dim ReadCCEV_time As Integer = 0
    Dim ReadSpecialD_time As Integer = 0
    Dim ReadDDWord_time As Integer = 0
    Dim ReadRWord_time As Integer = 0

    ''' <summary>
    ''' InitializeComponent runs here so the designer-created controls exist before any other code
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not when disposing is False; the
            ' container is Nothing if no designer components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally ensures the base Form disposal happens even if disposing the
            ' component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
