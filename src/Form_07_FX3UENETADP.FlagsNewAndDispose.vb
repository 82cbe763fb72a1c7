Partial Public Class Form_07_FX3UENETADP
    Inherits System.Windows.Forms.Form

    'Windows 窗體設計工具需要此項。

    Dim FX3UENETADP_Connect As Boolean = False 'Modbus狀態
    ''' <summary>
    ''' An upper bound of 5 gives six elements, indices 0 through 5.
    ''' </summary>
    Dim Dreg(5) As Double
    Dim set_m_bit As Boolean = False

    Dim Read_CN_ok As Boolean = False
    Dim Read_CN200_ok As Boolean = False

    Dim Read_TN_ok As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and only when the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
