Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.Sockets

Partial Public Class Form_05_ModbusTcp01
    Inherits Form

    'Fc01 Read Coil (Read Port DO)
    'Fc02 Read Input (Read Port DI)
    'Fc03 Read Holding Register (Read RAM and Register)
    'Fc04 Read Input Register (Read Port AI)
    'Fc05 Write Single Coil (Write Port DO)
    'Fc06 Write Single Register (Write RAM and Register)
    'Fc15 Write Multiple Coil (Write DO array)
    'Fc16 Write Multiple Register (Write RAM array and Register)

    Private Sub FormModbusTcp01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim input_number As Integer
        Try
            ' Each buffer holds 256 bytes, indices 0 to 255.
            buffSend = New Byte(255) {}
            buffReceive___001 = New Byte(255) {}
            buffReceive___002 = New Byte(255) {}
            buffReceive___003 = New Byte(255) {}
            buffReceive___004 = New Byte(255) {}
            buffReceive___005 = New Byte(255) {}
            buffReceive___006 = New Byte(255) {}
            buffReceive___015 = New Byte(255) {}
            buffReceive___016 = New Byte(255) {}
            Initial_Setup()
            If Form_00_index.Mac_Address_Correct = True Then
                Me.Text = " Moubus TCP .  Full "
                Full_Setup()
            End If
            Full_Setup()
            ' The title arrays must already hold at least 16 entries (Fc15 at least 96) by this
            ' point, since they are not sized here; otherwise the exception skips the rest of the
            ' load, including positioning.
            For input_number = 0 To 15
                input_title_Fc01(input_number) = " Key in"
                input_title_Fc02(input_number) = " Key in"
                input_title_Fc03(input_number) = " Key in"
                input_title_Fc04(input_number) = " Key in"
                input_title_Fc16(input_number) = " Key in"
            Next
            ' Fc15 gets 96 titles, the other function codes 16.
            For input_number = 0 To 95
                input_title_Fc15(input_number) = " Key in"
            Next

            Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
            Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height

            ' X leaves room for the main form plus a 50 px right margin, e.g. 1920 - 50 - 400 -
            ' 600 = 870; Y is fixed at 50.
            Me.DesktopLocation = New Point(screenWidth - 50 - Form_00_index.Size.Width - Me.Size.Width, 50)

        Catch ex As Exception
            ' Any failure during load is only shown to the user and the form stays open.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
