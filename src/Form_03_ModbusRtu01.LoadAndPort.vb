' Sets up and drives the serial link of a Modbus RTU test form. On load it fills the port setting
' combos, builds the function-code grids and shows the send and receive message boxes. It then
' refreshes the port list and places the form near the top of the screen. Opening builds a
' SerialPort from the combo texts and shows the tab control; closing the port hides the tabs
' again, so the tabs are only usable while the port is open.
Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    Private Sub FormModbusRtu01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Initial_RTUSerialPort_Setup()
        Initial_Setup()
        If Form_00_index.Mac_Address_Correct =True Then
            Me.Text = " Moubus RTU .  Full "
            Full_Setup()
        End If
        Full_Setup()

        'automatic search the comport
        Try
            ' The refresh handler is called directly with the load's own arguments; any error it
            ' raises is shown in a message box instead of stopping the load.
            Me.Btn_refresh_comport_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Dim Create_Old_Dragon_Map_width As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim Create_Old_Dragon_Map_height As Integer = Screen.PrimaryScreen.Bounds.Height

        ' The form sits 30 pixels from the top, to the left of the index form's width. For
        ' example, a 1920-wide screen, a 400-wide index form and a 600-wide form give x = 1920 -
        ' 30 - 400 - 600 = 890.
        Me.DesktopLocation = New Point(Create_Old_Dragon_Map_width - 30 - Form_00_index.Size.Width - Me.Size.Width, 30)

    End Sub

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

    Private Sub Initial_RTUSerialPort_Setup()
        Initial_SerialPort_Combos(ComboBox_RTUcom, ComboBox_RTUbaud, ComboBox_RTUdatabit, ComboBox_RTUParity, ComboBox_RTUstopbit)
    End Sub

    ''' <summary>
    ''' Fills the port setting combos (Form_04 uses it too). Parity and stop bits hold the enum
    ''' names that the open handlers parse; the port is left for the user to choose.
    ''' </summary>
    Friend Shared Sub Initial_SerialPort_Combos(com As ComboBox, baud As ComboBox, databit As ComboBox, parity As ComboBox, stopbit As ComboBox)
        ' Port names are a snapshot taken at this call.
        com.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        baud.Items.AddRange({"2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        databit.Items.AddRange({"7", "8"})
        parity.Items.AddRange({"Even", "Mark", "None", "Odd", "Space"})
        stopbit.Items.AddRange({"None", "One", "OnePointFive", "Two"})
        ' With these indexes the defaults are 9600 baud, 8 data bits, parity None and stop bits
        ' One.
        baud.SelectedIndex = 2 : databit.SelectedIndex = 1 : parity.SelectedIndex = 2 : stopbit.SelectedIndex = 1
    End Sub

    ''' <summary>Builds every grid, so the read and write handlers find their rows and columns.</summary>
    Private Sub Initial_Setup()
        Btn_MDRtuFc01ClearDgv_Click(Me, EventArgs.Empty)
        Btn_MdRtuFc02ClearDgv_Click(Me, EventArgs.Empty)
        Btn_MdRtuFc03ClearDgv_Click(Me, EventArgs.Empty)
        Btn_MdRtuFc04ClearDgv_Click(Me, EventArgs.Empty)
        Btn_MdRtuFc15ClearDgv_Click(Me, EventArgs.Empty)
        Btn_MdRtuFc16ClearDgv_Click(Me, EventArgs.Empty)
    End Sub

    Private Sub Btn_OpenRtuCom_Click(sender As Object, e As EventArgs) Handles Btn_OpenRtuCom.Click
        Try
            ' Baud and data bits are passed as combo text and converted to numbers implicitly.
            ' Unknown parity or stop-bit text makes Enum.Parse throw, and a bad port name makes
            ' Open throw. In either case the catch shows the message and the button and tabs stay
            ' unchanged.
            RtuSerialPort = New System.IO.Ports.SerialPort(ComboBox_RTUcom.Text, ComboBox_RTUbaud.Text, [Enum].Parse(GetType(System.IO.Ports.Parity), ComboBox_RTUParity.Text), ComboBox_RTUdatabit.Text, [Enum].Parse(GetType(System.IO.Ports.StopBits), ComboBox_RTUstopbit.Text))
            RtuSerialPort.Open()
            ' Disabling Open stops a second SerialPort from being created over the open one until
            ' Close enables it again.
            Btn_OpenRtuCom.Enabled = False
            TabControl1.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_CloseRtuCom_Click(sender As Object, e As EventArgs) Handles Btn_CloseRtuCom.Click
        Try
            ' ConnectError runs before the port closes. If any step throws, the later steps are
            ' skipped, so the tabs can stay visible.
            ConnectError()
            RtuSerialPort.Close()
            TabControl1.Visible = False
            Btn_OpenRtuCom.Enabled = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>Closing only hides the form, with the port closed, and shows the start form again.</summary>
    Private Sub FormModbusRtu01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If RtuSerialPort IsNot Nothing AndAlso RtuSerialPort.IsOpen Then Btn_CloseRtuCom_Click(sender, e)
        ' Cancelling keeps this instance alive, so its grids and settings survive when it is shown
        ' again.
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub


End Class
