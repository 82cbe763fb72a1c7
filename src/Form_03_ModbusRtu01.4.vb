Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    Private Sub FormModbusRtu01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Initial_RTUSerialPort_Setup()
        Initial_Setup()
        ' Only the title depends on this check; Full_Setup below runs on every load either way.
        If Form_00_index.Mac_Address_Correct =True Then
            Me.Text = " Moubus RTU .  Full "
            Full_Setup()
        End If
        Full_Setup()

        'automatic search the comport
        Try
            ' A failed port search shows an error box and loading continues, so the window still
            ' opens and places itself.
            Me.Btn_refresh_comport_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Dim Create_Old_Dragon_Map_width As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim Create_Old_Dragon_Map_height As Integer = Screen.PrimaryScreen.Bounds.Height

        ' Right-align against the primary screen, leaving a 30-pixel margin and room for the main
        ' window to the right, 30 pixels from the top. With a 1920-wide screen, a 400-wide main
        ' window and a 600-wide form, x = 1920 - 30 - 400 - 600 = 890. If the two widths add up to
        ' more than the screen, x goes negative.
        Me.DesktopLocation = New Point(Create_Old_Dragon_Map_width - 30 - Form_00_index.Size.Width - Me.Size.Width, 30)

    End Sub

    ''' <summary>
    ''' Only ever makes the send and receive boxes for function codes 01–06, 15 and 16 visible.
    ''' Nothing here hides them again.
    ''' </summary>
    Private Sub Full_Setup()
        Txt_RtuFc01SendMsg.Visible = True
        Txt_RtuFc01ReceiMsg.Visible = True

        Txt_RtuFc02SendMsg.Visible = True
        Txt_RtuFc02ReceiMsg.Visible = True

        Txt_RtuFc03SendMsg.Visible = True
        Txt_RtuFc03ReceiMsg.Visible = True

        Txt_RtuFc04SendMsg.Visible = True
        Txt_RtuFc04ReceiMsg.Visible = True

        Txt_RtuFc05SendMsg.Visible = True
        Txt_RtuFc05ReceiMsg.Visible = True

        txt_RtuFc06SendMsg.Visible = True
        Txt_RtuFc06ReceiMsg.Visible = True

        Txt_RtuFc15SendMsg.Visible = True
        Txt_RtuFc15ReceiMsg.Visible = True

        Txt_RtuFc16SendMsg.Visible = True
        Txt_RtuFc16ReceiMsg.Visible = True

    End Sub


End Class
