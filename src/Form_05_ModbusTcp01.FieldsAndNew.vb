' Holds the form's address, port and timing settings, grid display sizes and per-slot arrays;
' construction builds the designer controls and disposal releases them.
Imports System.Net.Sockets
Partial Public Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form


    Dim IP As String = "203.0.113.17"
    Dim Port As UShort = 502
    Dim ModbusTCP_Connect_flag As Boolean = False
    Dim Active_time As Integer = 9999
    Dim Log_time As Integer = 60

    ReadOnly DataGridColumn_show As Integer = 20
    ReadOnly DataGridRow_show As Integer = 3
    ReadOnly Set_RowHeadersWidth As Integer = 100

    Dim wait_time_ms As Short = 150

    ''' <summary>
    ''' An upper bound of 400 gives 401 entries, indices 0 to 400.
    ''' </summary>
    Dim Coil(400) As Boolean

    Dim Btn(400) As Button

    Dim input_title_Fc01(16) As String
    Dim input_title_Fc02(16) As String
    Dim input_title_Fc03(16) As String
    Dim input_title_Fc04(16) As String
    Dim input_title_Fc15(96) As String
    Dim input_title_Fc16(16) As String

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
            ' Runs in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
