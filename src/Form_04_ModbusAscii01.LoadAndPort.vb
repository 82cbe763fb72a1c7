' Opens and closes a serial port for a Modbus ASCII master window and manages the window's life.
' Load fills the port combo boxes through a helper shared with Form_03_ModbusRtu01, empties the
' six function-code grids, lists the ports and places the window. Opening builds AsciiSerialPort
' from the combo texts and sets ModbusAscii_Connect_flag, which FormClosing checks before closing
' the port. Closing unticks the polling check boxes before the port is closed, and closing the
' window only hides it.
Imports System.IO.Ports


Partial Public Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    Private ReadOnly Trailer As String = $"{vbCr}{vbLf}"

    '•──── ✧ ────• DataGridView • ∙ ──── ☙ ──●

    '▓▓▓▓▓▓▓ 07 參數設定 ▓▓▓▓▓▓▓


    Private ReadOnly DataGridColumn_show As Integer = 20
    Private ReadOnly DataGridRow_show As Integer = 3


    '▓▓▓▓▓▓▓ 13 Modbus主站_背景工作 ▓▓▓▓▓▓▓
    Private ModbusAscii_Connect_flag As Boolean = False

    Private Active_time As Integer = 2000 'Modbus主站讀頁面更新時間
    Private Log_time As Integer = 60 'metro_tile_07_Com_Log顯示更新時間

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>Fills the port combos, builds the grids and lists the ports, as Form_03's Load.</summary>
    Private Sub FormModbusAscii01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Form_03_ModbusRtu01.Initial_SerialPort_Combos(ComboBox_Asciicom, ComboBox_AsciiBaud, ComboBox_AsciiDatabit, ComboBox_AsciiParity, ComboBox_AsciiStopBit)
        Btn_MdAsciiFc01ClearDgv_Click(sender, e)
        Btn_MdAsciiFc02ClearDgv_Click(sender, e)
        Btn_MdAsciiFc03ClearDgv_Click(sender, e)
        Btn_MdAsciiFc04ClearDgv_Click(sender, e)
        Btn_MdAsciiFc15ClearDgv_Click(sender, e)
        Btn_MdAsciiFc16ClearDgv_Click(sender, e)
        Btn_refresh_comport_Click(sender, e)
        ' X = screen width − 30 − index form width − own width. For example, 1920 − 30 − 300 − 800
        ' = 790, so the right edge lands at 1590. This leaves room for Form_00_index plus a
        ' 30-pixel margin, and the top sits 30 pixels down.
        Me.DesktopLocation = New Point(Screen.PrimaryScreen.Bounds.Width - 30 - Form_00_index.Size.Width - Me.Size.Width, 30)
    End Sub

    Private Sub Btn_OpenAsciiCom_Click(sender As Object, e As EventArgs) Handles Btn_OpenAsciiCom.Click
        Try
            ' Parity and stop bits are parsed by enum name, so the combo text must read like
            ' "None" or "One". If any parse or Open throws, the catch shows the message, the flag
            ' stays False and the open button stays enabled.
            AsciiSerialPort = New SerialPort(ComboBox_Asciicom.Text, ComboBox_AsciiBaud.Text, [Enum].Parse(GetType(Parity), ComboBox_AsciiParity.Text), ComboBox_AsciiDatabit.Text, [Enum].Parse(GetType(StopBits), ComboBox_AsciiStopBit.Text))
            AsciiSerialPort.Open()
            ModbusAscii_Connect_flag = True
            Btn_OpenAsciiCom.Enabled = False
            TabControl1.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_CloseAsciiCom_Click(sender As Object, e As EventArgs) Handles Btn_CloseAsciiCom.Click
        Try
            ' Stops the polling first, while the port is still open, then closes it.
            CloseAllTimer()
            AsciiSerialPort.Close()
            ModbusAscii_Connect_flag = False
            TabControl1.Visible = False
            Btn_OpenAsciiCom.Enabled = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>Unticks Active and Log of FC01 to FC04; their CheckedChanged handlers stop the timers.</summary>
    Private Sub CloseAllTimer()
        CkBox_MdAsciiFc01Active.Checked = False
        CkBox_MdAsciiFc02Active.Checked = False
        CkBox_MdAsciiFc03Active.Checked = False
        CkBox_MdAsciiFc04Active.Checked = False
        CkBox_MdAsciiFc01Log.Checked = False
        CkBox_MdAsciiFc02Log.Checked = False
        CkBox_MdAsciiFc03Log.Checked = False
        CkBox_MdAsciiFc04Log.Checked = False
    End Sub

    ''' <summary>Closing only hides the form, with the port closed, and shows the start form again.</summary>
    Private Sub FormModbusAscii01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The flag keeps a never-opened port from being closed.
        If ModbusAscii_Connect_flag Then Btn_CloseAsciiCom_Click(sender, e)
        ' Cancelling keeps this instance alive, so it can be shown again with its settings.
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
