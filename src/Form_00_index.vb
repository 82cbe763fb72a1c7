' Serves as the launcher window: it docks itself at the top right of the primary screen and opens
' the other tool forms from its buttons. At load it compares the first network adapter's address
' with a fixed list, and the result picks a restricted or a fuller button layout. The flag
' Mac_Address_Correct is set once at load and read again by Btn_Control, which can reveal more
' buttons. number_test counts clicks on BtnZero and Btn_Control resets it. The colour buttons copy
' this form's BackColor to the other forms, a repeating timer shows the lock-key status, and the
' volume buttons post WM_APPCOMMAND messages to the window.
Imports System.IO.Ports
Imports System.Management
Imports System.Management.Instrumentation
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Speech
Imports System.Speech.Synthesis
Imports System.Text
Imports System.Threading

Public Class Form_00_index
    ''' <summary>
    ''' Becomes True only when the load-time address comparison finds a match, and it stays that way
    ''' for the life of the form. Btn_Control_Click checks it before showing its extra buttons.
    ''' </summary>
    Public Mac_Address_Correct As Boolean
    Public PcMac As String
    ''' <summary>
    ''' Slots 1 to 20 hold the accepted address strings and slot 0 is never filled or read. Each one
    ''' is compared with PcMac by exact string equality, so a difference in spacing or case counts
    ''' as no match.
    ''' </summary>
    Dim Mac_Address_note(20) As String
    Dim CpuId As String
    Public number_test As Integer
    ''' <summary>
    ''' VB turns 0 into False and any nonzero value into True, so set_off is False and set_on is
    ''' True everywhere they are used.
    ''' </summary>
    Dim set_off As Boolean = 0
    Dim set_on As Boolean = 1
    ''' <summary>
    ''' Uses the ANSI entry point with pointer-sized wParam and lParam. The Integer and Long
    ''' literals passed by the volume helpers are widened implicitly to IntPtr.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    ''' <summary>
    ''' WM_APPCOMMAND is 793 (0x319). In lParam the high word carries the command number, so the
    ''' three APPCOMMAND values below appear there shifted left by 16 bits.
    ''' </summary>
    Const WM_APPCOMMAND As Long = 793
    Const APPCOMMAND_VOLUME_UP As Long = 10
    Const APPCOMMAND_VOLUME_DOWN As Long = 9
    Const APPCOMMAND_VOLUME_MUTE As Long = 8

    Private Sub Form_00_index_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            '====================================================================================================
            Me.Width = 245
            Me.Height = 580
            Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
            Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
            ' Puts the form flush against the right edge at the top. For example, on a
            ' 1920-pixel-wide screen with a 245-pixel form, the left edge lands at x = 1675.
            Me.DesktopLocation = New Point(screenWidth - Me.Size.Width, 0)

            '====================================================================================================
            Simple_Setup()
            ' The restricted layout is applied before the address check, so the buttons stay
            ' hidden if anything later in the Try block throws.
            Mac_Address_Correct = set_off

            Txt_Ver.Text = "Ver: 2026-06-08"
            Mac_Address_note(1) = "020000000001 "
            Mac_Address_note(2) = "020000000002 "
            Mac_Address_note(3) = "020000000003"
            Mac_Address_note(4) = "020000000004"
            Mac_Address_note(5) = "020000000005 "
            Mac_Address_note(6) = "020000000006"
            Mac_Address_note(7) = "020000000007"
            Mac_Address_note(8) = "020000000008"
            Mac_Address_note(9) = "020000000009"
            Mac_Address_note(10) = "02000000000A"
            Mac_Address_note(11) = "02000000000B"
            Mac_Address_note(12) = "02000000000C "
            Mac_Address_note(13) = "  "
            Mac_Address_note(14) = "  "
            Mac_Address_note(15) = "  "
            Mac_Address_note(16) = "  "
            Mac_Address_note(17) = "  "
            Mac_Address_note(18) = "  "
            Mac_Address_note(19) = "  "
            Mac_Address_note(20) = "  "
            ' Resets the BtnZero click counter, so the unlock sequence always starts again from
            ' zero at load.
            number_test = 0
            ' If GetMacAddress throws, control jumps to the Catch. The rest of the block is
            ' skipped, so the lock-status timer never starts and the image is never loaded.
            PcMac = GetMacAddress()

            Mac_Address_Correct = False
            ' Stops at the first matching slot. Full_Setup runs at most once, after the title has
            ' been changed.
            For i = 1 To 20
                If Mac_Address_note(i) = PcMac Then
                    Mac_Address_Correct = set_on
                    Me.Text = "C Y H"
                    Full_Setup()
                    Exit For
                End If
            Next i
            ' When no slot matched, the restricted layout is applied again and the flag is left
            ' False.
            If Mac_Address_Correct = False Then
                Simple_Setup()
                Mac_Address_Correct = False
            Else
            End If
            '====================================================================================================
            Application.DoEvents()
            ' Starts the periodic tick that blinks Btn_Green and refreshes the Num Lock and Caps
            ' Lock text.
            Timer_numberInc.Enabled = set_on

            PictureBox_PELLATIX.SizeMode = PictureBoxSizeMode.Zoom
            Dim img As String = "appendix\PELLATIX_001.png"
            ' The relative path is resolved against the process's current working directory. If
            ' the file is missing, Image.FromFile throws and the error box shows the message.
            PictureBox_PELLATIX.Image = Image.FromFile(img)

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message(), "Error",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' No return type is declared, so the function returns Object. That value is then compared as a
    ''' string with the slots of Mac_Address_note.
    ''' </summary>
    Public Function GetMacAddress()
        Dim nics() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
        Dim mac As String
        ' Reads only the first adapter in the order the system reports them.
        ' PhysicalAddress.ToString gives hex digits with no separators. With no adapters at all,
        ' indexing element 0 throws.
        mac = nics(0).GetPhysicalAddress.ToString
        Return mac
    End Function
    ''' <summary>
    ''' Hides the optional tool buttons and sets the plain title. Load calls it first, and calls it
    ''' again when no address matched.
    ''' </summary>
    Private Sub Simple_Setup()
        Me.Text = "PELLATIX."
        Btn_PELLATIXForm.Visible = set_off
        Btn_AcuPoint.Visible = set_off
        Btn_PanasonicPLCForm.Visible = set_off
        Btn_StringForm.Visible = set_off

        Btn_HD200MForm.Visible = set_off
        Btn_ZhenZhanForm.Visible = set_off
        Btn_Chart01.Visible = set_off
        Btn_GoogleMap.Visible = set_off


    End Sub

    ''' <summary>
    ''' Shows a chosen set of tool buttons and hides others, then enables the CSV save controls on
    ''' the three Modbus forms. Referring to those forms by class name goes through their VB default
    ''' instances, which are created on first access.
    ''' </summary>
    Private Sub Full_Setup()
        Btn_MitsubishiFXForm.Visible = set_on
        Btn_MitsubishiFX3UForm.Visible = set_on
        Btn_English.Visible = set_on
        Btn_AcuPoint.Visible = set_on
        Btn_PanasonicOpiuForm.Visible = set_on
        Btn_PanasonicPLCForm.Visible = set_off
        Btn_StringForm.Visible = set_off
        Btn_PELLATIXForm.Visible = set_off
        Btn_Chart01.Visible = set_off
        Btn_GoogleMap.Visible = set_off

        Btn_HD200MForm.Visible = set_off
        Btn_ZhenZhanForm.Visible = set_off
        Btn_goodinfo.Visible = set_off
        '----------------------------------------------------------------------------------------------------

        Form_03_ModbusRtu01.CkBox_MdRtuFc01AutoSaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.CkBox_MdRtuFc02AutoSaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.CkBox_MdRtuFc03AutoSaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.CkBox_MdRtuFc04AutoSaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.CkBox_MdAsciiFc01AutoSaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.CkBox_MdAsciiFc02AutoSaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.CkBox_MdAsciiFc03AutoSaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.CkBox_MdAsciiFc04AutoSaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.CkBox_MdTcpFc01AutoSaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.CkBox_MdTcpFc02AutoSaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.CkBox_MdTcpFc03AutoSaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.CkBox_MdTcpFc04AutoSaveCsv.Enabled = set_on

        ' Enables the manual save buttons for function codes 1 to 4, 15 and 16 on the RTU, ASCII
        ' and TCP forms.
        Form_03_ModbusRtu01.Btn_MdRtuFc01SaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.Btn_MdRtuFc02SaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.Btn_MdRtuFc03SaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.btn_MdRtuFc04SaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.Btn_MdRtuFc15SaveCsv.Enabled = set_on
        Form_03_ModbusRtu01.Btn_MdRtuFc16SaveCsv.Enabled = set_on

        Form_04_ModbusAscii01.Btn_MdAsciiFc01SaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.Btn_MdAsciiFc02SaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.Btn_MdAsciiFc03SaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.Btn_MdAsciiFc04SaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.Btn_MdAsciiFc15SaveCsv.Enabled = set_on
        Form_04_ModbusAscii01.Btn_MdAsciiFc16SaveCsv.Enabled = set_on

        Form_05_ModbusTcp01.Btn_MdTcpFc01SaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.Btn_MdTcpFc02SaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.Btn_MdTcpFc03SaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.Btn_MdTcpFc04SaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.Btn_MdTcpFc15SaveCsv.Enabled = set_on
        Form_05_ModbusTcp01.Btn_MdTcpFc16SaveCsv.Enabled = set_on

    End Sub

    ''' <summary>
    ''' Each launcher handler just makes a form's default instance visible. Clicking again while it
    ''' is already shown does nothing more.
    ''' </summary>
    Private Sub Btn_MdTcpForm01_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpForm01.Click
        Form_05_ModbusTcp01.Visible = set_on
    End Sub

    Private Sub Btn_MdAsciiForm01_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiForm01.Click
        Form_04_ModbusAscii01.Visible = set_on
    End Sub

    Private Sub Btn_MdRtuForm01_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuForm01.Click
        Form_03_ModbusRtu01.Visible = set_on
    End Sub

    Private Sub Btn_PELLATIXForm_Click(sender As Object, e As EventArgs) Handles Btn_PELLATIXForm.Click
        Form_99_PELLATIX.Visible = set_on
    End Sub

    Private Sub Btn_MitsubishiFXForm_Click(sender As Object, e As EventArgs) Handles Btn_MitsubishiFXForm.Click
        Form_08_MitsubishiFX.Visible = set_on
    End Sub
    Private Sub Btn_MitsubishiFX3UForm_Click(sender As Object, e As EventArgs) Handles Btn_MitsubishiFX3UForm.Click
        Form_06_MitsubishiFX3U.Visible = set_on
    End Sub
    Private Sub Btn_StringForm_Click(sender As Object, e As EventArgs) Handles Btn_StringForm.Click
        Form_String.Visible = set_on
    End Sub

    Private Sub Btn_ZhenZhanForm_Click(sender As Object, e As EventArgs) Handles Btn_ZhenZhanForm.Click
        ' Selects the tab before showing the form, so the window opens on the chosen page.
        ' Btn_HD200MForm does the same with a different tab.
        Form_02_Binary_Main.TabControl1.SelectedTab = Form_02_Binary_Main.TabPage_ZhenZhan
        Form_02_Binary_Main.Visible = set_on
    End Sub

    Private Sub Btn_HD200MForm_Click(sender As Object, e As EventArgs) Handles Btn_HD200MForm.Click
        Form_02_Binary_Main.TabControl1.SelectedTab = Form_02_Binary_Main.TabPage_Eikon_HD_200M
        Form_02_Binary_Main.Visible = set_on
    End Sub
    Private Sub Btn_PanasonicOpiuForm_Click(sender As Object, e As EventArgs) Handles Btn_PanasonicOpiuForm.Click
        Form_88_PanasonicTwoWay.Visible = set_on
    End Sub

    Private Sub Btn_FormComPortAllmode01_Click(sender As Object, e As EventArgs) Handles Btn_FormComPortAllmode01.Click
        Form_01_ComPortAllmode01.Visible = set_on
    End Sub

    Private Sub Btn_ComportBinary_Click(sender As Object, e As EventArgs) Handles Btn_ComportBinary.Click
        Form_02_Binary_Main.Visible = set_on
    End Sub

    Private Sub Btn_Net_Click(sender As Object, e As EventArgs) Handles Btn_Net.Click
        Form_09_PCinformation.Visible = set_on
    End Sub


    Private Sub Btn_PanasonicForm_Click(sender As Object, e As EventArgs) Handles Btn_PanasonicPLCForm.Click
        Form_21_PanasonicPlc.Visible = set_on
    End Sub

    Private Sub Btn_XML_Click(sender As Object, e As EventArgs) Handles Btn_XML.Click
        Form_91_XMLtest.Visible = set_on
    End Sub
    Private Sub Btn_ARP_Click(sender As Object, e As EventArgs) Handles Btn_ARP.Click
        Form_10_CMD.Visible = set_on
    End Sub
    Private Sub Btn_FX3UENETADP_Click(sender As Object, e As EventArgs) Handles Btn_FX3UENETADP.Click
        Form_07_FX3UENETADP.Visible = Me.set_on
    End Sub
    Private Sub Btn_Scan_fast_IP_Click(sender As Object, e As EventArgs) Handles Btn_Scan_fast_IP.Click
        Form_11_ScanIP_fast.Visible = Me.set_on
    End Sub

    Private Sub Btn_Windows_tool_Click(sender As Object, e As EventArgs) Handles Btn_Windows_tool.Click
        Form_12_Windows_tools.Visible = Me.set_on
    End Sub

    Private Sub Btn_English_Click(sender As Object, e As EventArgs) Handles Btn_English.Click
        Form_31_English.Visible = Me.set_on
    End Sub
    Private Sub Btn_AcuPoint_Click(sender As Object, e As EventArgs) Handles Btn_AcuPoint.Click
        Form_68_Acupoint.Visible = Me.set_on
    End Sub

    Private Sub Btn_goodinfo_Click(sender As Object, e As EventArgs) Handles Btn_goodinfo.Click
        Form_stock_goodinfo.Visible = Me.set_on
    End Sub

    Private Sub Btn_TCP_Click(sender As Object, e As EventArgs) Handles Btn_TCP.Click
        Form_41_TCP.Visible = Me.set_on
    End Sub

    ''' <summary>
    ''' Each tick blinks Btn_Green by inverting its visibility and rewrites the lock-key text, so
    ''' the text follows key changes within one timer interval.
    ''' </summary>
    Private Sub Timer_numberInc_Tick(sender As Object, e As EventArgs) Handles Timer_numberInc.Tick
        Try
            ' Assigning 1 converts to True and keeps the timer running on each tick.
            Timer_numberInc.Enabled = 1
            Application.DoEvents()
            '=============================================================
            Btn_Green.Visible = Not Btn_Green.Visible
            Application.DoEvents()
            Dim num_str As String
            ' Control.IsKeyLocked reads the toggle state of the key, not whether it is being held
            ' down.
            If Control.IsKeyLocked(Keys.NumLock) Then
                num_str = " Num Lock: ON"
            Else
                num_str = " Num Lock: OFF"
            End If

            Dim cap_str As String
            If Control.IsKeyLocked(Keys.Capital) Then
                cap_str = "Caps Lock: ON"
            Else
                cap_str = "Caps Lock: OFF"
            End If
            Txt_Lock.Text = num_str & System.Environment.NewLine & cap_str

            '=============================================================
        Catch ex As Exception
            ' The timer is stopped before the message box is shown, so a failing tick reports once
            ' instead of opening a new error box on every interval.
            Timer_numberInc.Enabled = False
            MessageBox.Show(Me, ex.Message(), "Error",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Chart01_Click(sender As Object, e As EventArgs) Handles Btn_Chart01.Click
        '=================================================================
        Form_Chart01.Visible = set_on
        '=================================================================
    End Sub

    Private Sub Btn_GoogleMap_Click(sender As Object, e As EventArgs) Handles Btn_GoogleMap.Click
        '=================================================================
        Form_GoogleMap01.Visible = set_on
        '=================================================================
    End Sub

    ''' <summary>
    ''' Resets the layout to a middle state: AcuPoint and goodinfo are hidden and PanasonicOpiu is
    ''' shown. Only a machine that matched at load gets the larger set of buttons.
    ''' </summary>
    Private Sub Btn_Control_Click(sender As Object, e As EventArgs) Handles Btn_Control.Click
        Try
            Btn_AcuPoint.Visible = Me.set_off
            Btn_PanasonicOpiuForm.Visible = set_on
            Btn_goodinfo.Visible = set_off
            ' Clearing the counter means BtnZero must be clicked ten more times before its buttons
            ' appear again.
            number_test = 0
            Application.DoEvents()
            If Mac_Address_Correct = set_on Then
                Btn_English.Visible = Me.set_on
                Btn_AcuPoint.Visible = set_on
                Btn_StringForm.Visible = set_on
                Btn_PELLATIXForm.Visible = set_on
                Btn_Chart01.Visible = set_on
                Btn_GoogleMap.Visible = set_on
                Btn_XML.Visible = set_on
            End If

            '===============================================================================
            Me.BackColor = Color.DarkGray
            ' Called after BackColor is set, because Color_Setup copies whatever colour the form
            ' has at that moment.
            Color_Setup()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message(), "Error",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Btn_Green is visible only on alternate timer ticks, so it can be clicked only during those
    ''' intervals.
    ''' </summary>
    Private Sub Btn_Green_Click(sender As Object, e As EventArgs) Handles Btn_Green.Click
        Btn_AcuPoint.Visible = set_on
    End Sub

    Private Sub Btn_Violet_Click(sender As Object, e As EventArgs) Handles Btn_Violet.Click
        Me.BackColor = Color.Violet
        Color_Setup()
    End Sub

    Private Sub Btn_pink_Click(sender As Object, e As EventArgs) Handles Btn_pink.Click
        Me.BackColor = Color.Pink
        Color_Setup()
    End Sub

    Private Sub Btn_SkyBlue_Click(sender As Object, e As EventArgs) Handles Btn_SkyBlue.Click
        Me.BackColor = Color.SkyBlue
        Color_Setup()
    End Sub

    Private Sub Btn_LightSteelBlue_Click(sender As Object, e As EventArgs) Handles Btn_LightSteelBlue.Click
        Me.BackColor = Color.LightSteelBlue
        Color_Setup()
    End Sub

    ''' <summary>
    ''' Copies this form's current BackColor onto a page, group box or window of each tool form. Any
    ''' exception stops the copying at the failing form and shows its message.
    ''' </summary>
    Private Sub Color_Setup()
        Try
            Form_01_ComPortAllmode01.TabPage_ComportAllMode.BackColor = Me.BackColor
            Form_02_Binary_Main.TabPage_Binary.BackColor = Me.BackColor
            Form_03_ModbusRtu01.TabPage_Rtu.BackColor = Me.BackColor
            Form_04_ModbusAscii01.TabPage_Ascii.BackColor = Me.BackColor
            Form_05_ModbusTcp01.TabPage_Modbus_TCP.BackColor = Me.BackColor
            Form_06_MitsubishiFX3U.TabPage_FX.BackColor = Me.BackColor
            Form_07_FX3UENETADP.BackColor = Me.BackColor
            Form_08_MitsubishiFX.TabPage_FX.BackColor = Me.BackColor
            Form_09_PCinformation.GroupBox_Net.BackColor = Me.BackColor
            Form_10_CMD.BackColor = Me.BackColor
            Form_11_ScanIP_fast.BackColor = Me.BackColor
            Form_31_English.BackColor = Me.BackColor
            Form_68_Acupoint.BackColor = Me.BackColor
            Form_88_PanasonicTwoWay.TabPage_Modbus_TCP.BackColor = Me.BackColor
            Form_21_PanasonicPlc.TabPage_FP.BackColor = Me.BackColor
            Form_99_PELLATIX.GroupBox_PELLATIX.BackColor = Me.BackColor
            Form_Chart01.BackColor = Me.BackColor
            Form_Chart01.GroupBox1.BackColor = Me.BackColor
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message(), "Error",
           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '===============================================================================
    End Sub
    ''' <summary>
    ''' Uses late binding on the WMI moniker, so the calls below are resolved at run time on an
    ''' Object variable.
    ''' </summary>
    Public Shared Function Get_PscDrv_SNo(DrvIdx As Byte) As String
        Dim PhyMedia
        Dim PscDrvObj As String
        Dim PscDrvTag As String
        PhyMedia = GetObject("winmgmts:")
        PscDrvObj = "Win32_PhysicalMedia"
        ' The backslashes are doubled for the WMI object path. For DrvIdx 0 the key reads
        ' Win32_PhysicalMedia.Tag="\\\\.\\PHYSICALDRIVE0".
        PscDrvTag = PscDrvObj & ".Tag=""\\\\.\\PHYSICALDRIVE" & DrvIdx & """"
        ' Looks up the one instance by its key path and trims the padding around the returned
        ' serial number.
        Return PhyMedia.InstancesOf(PscDrvObj)(PscDrvTag).SerialNumber.ToString.Trim
    End Function
    Public Shared Function Get_MB_SNo() As String
        Dim SysBaseBrd
        Dim BaseBrdObj As String
        Dim BaseBrdTag As String
        SysBaseBrd = GetObject("winmgmts:")
        BaseBrdObj = "Win32_BaseBoard"
        ' Looks up the base board instance by its fixed Tag key, in the same way as the drive
        ' lookup.
        BaseBrdTag = BaseBrdObj & ".Tag=""Base Board"""
        Return SysBaseBrd.InstancesOf(BaseBrdObj)(BaseBrdTag).SerialNumber.ToString.Trim
    End Function
    ''' <summary>
    ''' Keeps only the first processor's ID, because Exit For leaves the loop on the first item.
    ''' </summary>
    Private Sub Get_cpu()
        Dim moc As ManagementObjectCollection
        Dim moSearch As ManagementObjectSearcher
        Dim mo As ManagementObject
        moSearch = New ManagementObjectSearcher("Select * From Win32_Processor")
        moc = moSearch.Get
        For Each mo In moc
            CpuId = "CPU ID: " & mo.Item("ProcessorID")
            Exit For
        Next mo
        moSearch.Dispose()
        ' After Exit For, mo still refers to the first processor. With an empty collection it
        ' stays Nothing, and the check skips Dispose.
        If mo IsNot Nothing Then mo.Dispose()
    End Sub

    '====================================================================
    Private Sub Btn_CurrentIP_Click(sender As Object, e As EventArgs)
        ' Builds a numbered list of the addresses that pass the filter, starting at IP #1, and
        ' then sets the label from a separate DNS lookup.
        Try
            Dim CurrentIP As Integer = 1
            Dim MyString As New Text.StringBuilder()
            MyString.Clear()
            Dim I As Integer = 1
            For Each NetAdapt As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces
                For Each IpInfo As UnicastIPAddressInformation In NetAdapt.GetIPProperties.UnicastAddresses
                    If (Not IPAddress.IsLoopback(IpInfo.Address) AndAlso (IpInfo.Address.AddressFamily <> AddressFamily.InterNetworkV6)) Then
                        MyString.Append("IP #" & I & ": " & IpInfo.Address.ToString.ToUpper & vbCrLf)
                        I += 1
                    End If
                Next
            Next
            Dim ip As String
            Try
                Dim ipAddressList() As IPAddress = Dns.GetHostEntry(Dns.GetHostName()).AddressList
                ' Shows only the first address that name resolution returns for the machine name.
                ' Which adapter that is depends on the resolver's order.
                ip = Dns.GetHostByName(System.Environment.MachineName).AddressList(0).ToString

            Catch ex As Exception
                ' Any failure in the lookup replaces the address with a fixed message instead of
                ' reaching the outer error box.
                ip = "無法取得IP"
            End Try
            Lbl_Current_IP.Text = "IP: " & ip
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message(), "Error",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '======================================================
    Private Sub Volume_up_Click()
        ' Posts the command to this window and relies on default message handling to adjust the
        ' system volume. lParam &HA0000 is 10 shifted left by 16, matching APPCOMMAND_VOLUME_UP.
        SendMessage(Me.Handle, WM_APPCOMMAND, &H30292, &HA0000)
    End Sub
    Private Sub Volume_down_Click()
        SendMessage(Me.Handle, WM_APPCOMMAND, &H30292, &H90000)
    End Sub
    Private Sub Volume_mute_Click()
        ' lParam &H80000 is 8 shifted left by 16, matching APPCOMMAND_VOLUME_MUTE. Volume_down
        ' uses &H90000, which is 9 shifted in the same way.
        SendMessage(Me.Handle, WM_APPCOMMAND, &H200EB0, &H80000)
    End Sub

    ''' <summary>
    ''' A plain click changes the volume by one step. Holding the button down also runs the repeat
    ''' timer below.
    ''' </summary>
    Private Sub BtnUp_Click(sender As Object, e As EventArgs) Handles BtnUp.Click
        Volume_up_Click()
    End Sub
    Private Sub BtnDown_Click(sender As Object, e As EventArgs) Handles BtnDown.Click
        Volume_down_Click()
    End Sub
    ''' <summary>
    ''' The timer runs only between MouseDown and MouseUp, so the volume keeps moving while the
    ''' button is held, one step per tick.
    ''' </summary>
    Private Sub BtnUp_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnUp.MouseDown
        Timer_volume_up.Enabled = set_on
    End Sub
    Private Sub BtnUp_MouseUp(sender As Object, e As MouseEventArgs) Handles BtnUp.MouseUp
        Timer_volume_up.Enabled = False
    End Sub


    Private Sub BtnDown_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnDown.MouseDown
        Timer_volume_down.Enabled = set_on
    End Sub
    Private Sub BtnDown_MouseUp(sender As Object, e As MouseEventArgs) Handles BtnDown.MouseUp
        Timer_volume_down.Enabled = False
    End Sub

    Private Sub Timer_volume_up_Tick(sender As Object, e As EventArgs) Handles Timer_volume_up.Tick
        Volume_up_Click()
    End Sub
    Private Sub Timer_volume_down_Tick(sender As Object, e As EventArgs) Handles Timer_volume_down.Tick
        Volume_down_Click()
    End Sub
    ''' <summary>
    ''' Sends fifty volume-down steps in a row to drive the volume toward its minimum, and then
    ''' counts the click.
    ''' </summary>
    Private Sub BtnZero_Click(sender As Object, e As EventArgs) Handles BtnZero.Click
        '===============================================================================
        For i = 1 To 50
            Volume_down_Click()
        Next
        '===============================================================================
        If number_test <= 10 Then
            ' The counter stops growing once it passes 10. Starting from 10 it becomes 11 and then
            ' stays there, so it never overflows.
            number_test = (number_test + 1)
        End If
        ' The tenth click after a reset raises the counter from 9 to 10 and reveals the two
        ' buttons. Later clicks keep them shown.
        If number_test >= 10 Then
            Btn_PanasonicOpiuForm.Visible = set_on
            Btn_StringForm.Visible = set_on
        End If

    End Sub

    ''' <summary>
    ''' Reads the first thermal zone that WMI reports and writes one reading into the text box. The
    ''' class lives in the root\WMI namespace, not the default one.
    ''' </summary>
    Private Sub cpu_temperature()
        Try
            Dim searcher As New ManagementObjectSearcher("root\WMI", "SELECT * FROM MSAcpi_ThermalZoneTemperature")
            For Each queryObj As ManagementObject In searcher.Get()
                Dim tem As Double = CDbl(queryObj("CurrentTemperature"))
                ' The raw value is in tenths of a kelvin. For example, 3032 gives (3032 - 2732) /
                ' 10 = 30.0 °C.
                tem = (tem - 2732) / 10.0
                Txt_cpu_temperature.Text = "CPU temperature: " & tem.ToString() + " °C"
                Exit For
            Next
        Catch e As Exception
            ' Every exception, including a query refused for lack of rights, leads to this same
            ' hint text.
            Txt_cpu_temperature.Text = "You may need to run application as Administrator !!!"
        End Try
    End Sub

End Class
