Imports System.Management
Imports System.Resources
Partial Public Class Form_01_ComPortAllmode01
    Inherits System.Windows.Forms.Form

    Private WithEvents RS232 As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Each Try block reports its own error in a message box and lets loading go on, so a failure
    ''' listing ports still lets the port setup and ASCII table load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The refresh button handler is reused here, so its sender is the form, not the
            ' button.
            Btn_refresh_comport_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Show_Ascii_Table shares this Try, so it is skipped whenever Initial_RS232_Setup throws.
        Try
            Initial_RS232_Setup()
            Show_Ascii_Table()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Placement runs outside both Try blocks, so it happens even after an earlier error.
        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
        ' 假設新表單的大小是 Me.Width 和 Me.Height
        Me.DesktopLocation = New Point(screenWidth - 10 - Form_00_index.Size.Width - Me.Size.Width, 10)
    End Sub

    Private Sub Initial_Setup()
    End Sub

    Private Sub Simple_Setup()
    End Sub

End Class
