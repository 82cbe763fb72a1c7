' Collects details about the local machine and shows them in text boxes on a Windows Forms page.
' It covers network adapters, IP addresses, Excel and Word versions, and drive space. Each section
' has a Click handler that fills its own box, and a matching MouseDown handler that empties that
' box just before the click runs. The summary routine switches off the startup timer, calls the
' section handlers one after another, and then copies their boxes into Txt_all with separator
' lines between them. Load starts the timer, and closing the form hides it and shows the index
' form instead of letting it close.
Imports System.IO
Imports System.Management
Imports System.Threading
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Imports System.Data.SqlClient
Partial Public Class Form_09_PCinformation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a memory-type code, passed as a decimal string, to a readable name. The code must be
    ''' written without padding: "26" gives "DDR4", but " 26" or "026" falls to Case Else. Codes 0
    ''' and 23 both give "Reserved". An empty string or any value outside 0–35 returns "Unknown".
    ''' </summary>
    Private Function GetMemoryType__(ByVal typeCode As String) As String
        Select Case typeCode
            Case "0" : Return "Reserved"
            Case "1" : Return "Other"
            Case "2" : Return "DRAM"
            Case "3" : Return "Synchronous DRAM"
            Case "4" : Return "Cache DRAM"
            Case "5" : Return "EDO"
            Case "6" : Return "EDRAM"
            Case "7" : Return "VRAM"
            Case "8" : Return "SRAM"
            Case "9" : Return "RAM"
            Case "10" : Return "ROM"
            Case "11" : Return "FLASH"
            Case "12" : Return "EEPROM"
            Case "13" : Return "FEPROM"
            Case "14" : Return "EPROM"
            Case "15" : Return "CDRAM"
            Case "16" : Return "3DRAM"
            Case "17" : Return "SDRAM"
            Case "18" : Return "SGRAM"
            Case "19" : Return "RDRAM"
            Case "20" : Return "DDR"
            Case "21" : Return "DDR2"
            Case "22" : Return "DDR2 FB-DIMM"
            Case "23" : Return "Reserved" ' 預留類型
            Case "24" : Return "DDR3"
            Case "25" : Return "FBD2"
            Case "26" : Return "DDR4"          ' DDR4
            Case "27" : Return "LPDDR"         ' LPDDR (Low Power DDR)
            Case "28" : Return "LPDDR2"        ' LPDDR2
            Case "29" : Return "LPDDR3"        ' LPDDR3
            Case "30" : Return "LPDDR4"        ' LPDDR4
            Case "31" : Return "Logical non-volatile device"
            Case "32" : Return "HBM (High Bandwidth Memory)"        ' HBM (High Bandwidth Memory)
            Case "33" : Return "HBM2"          ' HBM2
            Case "34" : Return "DDR5"          ' DDR5
            Case "35" : Return "LPDDR5"        ' LPDDR5
            Case Else : Return "Unknown"
        End Select
    End Function

    ''' <summary>
    ''' Builds the whole adapter text first and writes it to the box only at the end. Only
    ''' interfaces whose status is Up are listed, so disconnected or disabled adapters do not
    ''' appear. On an exception a message box is shown and the box keeps whatever was in it, which
    ''' is empty after MouseDown.
    ''' </summary>
    Private Sub Btn_Network_card_Click(sender As Object, e As EventArgs) Handles Btn_Network_card.Click
        Try
            ' 获取所有的网络接口
            Dim interfaces As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
            ' 用于存储网卡信息的字符串
            Dim networkCardInfo As String = ""

            ' 遍历每个网络接口
            For Each _interface As NetworkInterface In interfaces
                ' 获取网络接口的状态
                If _interface.OperationalStatus = OperationalStatus.Up Then
                    ' 获取网络接口的名称和描述
                    networkCardInfo &= "Interface Name:  " & _interface.Name & vbCrLf
                    networkCardInfo &= "Description:     " & _interface.Description & vbCrLf
                    ' PhysicalAddress.ToString gives the hex bytes with no separators. For example
                    ' 00-15-5D-01-23-45 prints as "00155D012345", and an adapter with no hardware
                    ' address prints as an empty string.
                    networkCardInfo &= "MAC Address:     " & _interface.GetPhysicalAddress().ToString() & vbCrLf
                    networkCardInfo &= "Network Type:    " & _interface.NetworkInterfaceType.ToString() & vbCrLf
                    networkCardInfo &= "----------------------------------------------------" & vbCrLf
                End If
            Next

            ' 显示网卡信息
            Txt_Network_card.Text = "Network_card" & vbCrLf & vbCrLf
            Txt_Network_card.Text &= networkCardInfo
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' MouseDown fires before Click, so the box is empty while the Click handler gathers the
    ''' adapters.
    ''' </summary>
    Private Sub Btn_Network_card_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Network_card.MouseDown
        Txt_Network_card.Clear()
    End Sub
    ''' <summary>
    ''' The box is reset here even though MouseDown also clears it, because the summary routine
    ''' calls this handler without any mouse press. The button stays disabled while the two lookups
    ''' run. Each lookup starts and quits an Office instance, so this can take noticeable time.
    ''' </summary>
    Private Sub Btn_Office_ver_Click(sender As Object, e As EventArgs) Handles Btn_office_ver.Click
        Btn_office_ver.Enabled = False
        Txt_Office_Ver.Text = ""
        Txt_Office_Ver.Text &= "Office_ver" & vbCrLf & vbCrLf
        Txt_Office_Ver.Text &= "Excel Version : " & Get_Excel_ver() & Environment.NewLine
        Txt_Office_Ver.Text &= "Word Version  : " & Get_word_ver() & Environment.NewLine

        Btn_office_ver.Enabled = True
    End Sub
    Private Sub Btn_office_ver_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_office_ver.MouseDown
        Txt_Office_Ver.Clear()
    End Sub

    Private Function GetOfficeVersion() As String

    End Function
    ''' <summary>
    ''' Uses late binding through the ProgID. GetTypeFromProgID returns Nothing when Excel is not
    ''' registered, which leaves the version empty and leads to the "not installed" text. Besides
    ''' returning the text, the function appends a line to Txt_Show on every call. If creating the
    ''' object or reading Version throws, the error goes to a message box and "" is returned.
    ''' </summary>
    Private Function Get_Excel_ver() As String
        Dim excelVersion As String = ""
        Try
            ' 嘗試創建Excel應用程序對象來獲取版本號
            Dim excelType As Type = Type.GetTypeFromProgID("Excel.Application")
            If Not excelType Is Nothing Then
                Dim excelApp As Object = Activator.CreateInstance(excelType)
                ' Reading Version on an Object depends on late binding, so this line compiles only
                ' while Option Strict is Off.
                excelVersion = excelApp.Version
                excelApp.Quit()
            End If
            ' 判斷是否成功獲取到版本信息
            If excelVersion <> "" Then
                Txt_Show.Text &= vbCrLf & "Excel Version: " & excelVersion
            Else
                Txt_Show.Text &= vbCrLf & "Excel is not installed on this computer."
                excelVersion = "Excel is not installed on this computer"
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return excelVersion
    End Function
    ''' <summary>
    ''' Follows the same steps as Get_Excel_ver but for Word, and also appends its result to
    ''' Txt_Show. The fallback text returned here ends with a period.
    ''' </summary>
    Private Function Get_word_ver() As String
        Dim wordVersion As String = ""
        Try
            ' 嘗試創建Word應用程序對象來獲取版本號
            Dim wordType As Type = Type.GetTypeFromProgID("Word.Application")
            If Not wordType Is Nothing Then
                Dim wordApp As Object = Activator.CreateInstance(wordType)
                wordVersion = wordApp.Version

                wordApp.Quit()
            End If
            ' 判斷是否成功獲取到版本信息
            If wordVersion <> "" Then
                Txt_Show.Text &= vbCrLf & "Word Version: " & wordVersion
            Else
                Txt_Show.Text &= vbCrLf & "Word is not installed on this computer."
                wordVersion = "Word is not installed on this computer."
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return wordVersion
    End Function
    ''' <summary>
    ''' Lists every drive that DriveInfo reports, including ones that are not ready, such as an
    ''' empty optical drive. Size and label details are printed only for ready drives.
    ''' </summary>
    Private Sub Btn_NTFS_Click(sender As Object, e As EventArgs) Handles Btn_NTFS.Click

        Dim drives() As DriveInfo = DriveInfo.GetDrives()
        Txt_NTFS.Text = "NTFS" & vbCrLf & vbCrLf
        ' IsReady is tested first, and AndAlso stops the check there, because reading DriveFormat
        ' on a drive that is not ready throws.
        Txt_NTFS.Text &= "NTFS partitions:               " & drives.Count(Function(d) d.IsReady AndAlso d.DriveFormat = "NTFS") & Environment.NewLine

        For Each drive As DriveInfo In drives
            Txt_NTFS.AppendText("Drive " & drive.Name & Environment.NewLine)
            Txt_NTFS.AppendText("  Drive type: " & drive.DriveType.ToString() & Environment.NewLine)
            If (drive.IsReady = True) Then
                Txt_NTFS.AppendText("  Volume label:                    " & drive.VolumeLabel & Environment.NewLine)
                Txt_NTFS.AppendText("  File system:                     " & drive.DriveFormat & Environment.NewLine)
                ' AvailableFreeSpace takes the current user's disk quota into account, so it can
                ' be smaller than TotalFreeSpace on the next line.
                Dim bytes As Long = Val(drive.AvailableFreeSpace)
                Txt_NTFS.AppendText("  Available space to current user: " & Long_to_Double_to_Str(bytes) & " G bytes" & Environment.NewLine)
                bytes = Val(drive.TotalFreeSpace)
                Txt_NTFS.AppendText("  Total available space:           " & Long_to_Double_to_Str(bytes) & " G bytes" & Environment.NewLine)
                bytes = Val(drive.TotalSize)
                Txt_NTFS.AppendText("  Total size of drive:             " & Long_to_Double_to_Str(bytes) & " G bytes" & Environment.NewLine)
                Txt_NTFS.AppendText(Environment.NewLine)
            Else
                Txt_NTFS.AppendText("  Drive is not ready.              " & Environment.NewLine)

            End If
        Next

        Txt_NTFS.AppendText(" ----------------------------------------------------- " & Environment.NewLine)
    End Sub
    ''' <summary>
    ''' Divides the byte count by 1024 three times, so the "G bytes" shown are binary gigabytes,
    ''' rounded to three decimals. For example 500107862016 bytes / 1073741824 = 465.7626…, which
    ''' prints as "465.762". The decimal separator follows the current culture.
    ''' </summary>
    Private Function Long_to_Double_to_Str(num As Long) As String
        Dim gigabytes As Double
        gigabytes = num
        gigabytes = gigabytes / 1024 / 1024 / 1024
        Long_to_Double_to_Str = gigabytes.ToString("F3")
    End Function
    ''' <summary>
    ''' Reads the HwSchMode registry value: 2 means enabled, 1 means disabled, and any other number
    ''' means unknown. A missing value and a missing key each return their own message. Errors, such
    ''' as a value that Convert.ToInt32 cannot convert, come back as text instead of being thrown.
    ''' The Using block closes the key on every return path inside it.
    ''' </summary>
    Private Function GetHardwareAcceleratedGpuSchedulingStatus() As String
        Try
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\GraphicsDrivers")
                If key IsNot Nothing Then
                    Dim value As Object = key.GetValue("HwSchMode")
                    If value Is Nothing Then
                        Return "未配置硬體加速GPU排程"
                    End If

                    Select Case Convert.ToInt32(value)
                        Case 2
                            Return "硬體加速GPU排程狀態    已啟用  "
                        Case 1
                            Return "硬體加速GPU排程狀態 已停用 !!"
                        Case Else
                            Return "硬件加速GPU排程狀態未知"
                    End Select
                Else
                    Return "無法訪問註冊表項"
                End If
            End Using
        Catch ex As Exception
            Return "讀取硬體加速GPU排程狀態時發生錯誤: " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Draws each tab header by hand. The selected tab is filled yellow and its rectangle is grown
    ''' by 2 pixels on every side.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim tPage As TabPage = TabControl1.TabPages(e.Index)
        Dim tRect As Rectangle = TabControl1.GetTabRect(e.Index)

        Dim fillBrush As New SolidBrush(Color.LightGray)
        Dim textBrush As New SolidBrush(Color.Black)
        Dim sFormat As New StringFormat()

        sFormat.Alignment = StringAlignment.Center
        sFormat.LineAlignment = StringAlignment.Center

        If (e.State And DrawItemState.Selected) <> 0 Then
            fillBrush.Color = Color.Yellow
            textBrush.Color = Color.Black
            tRect.Inflate(2, 2)
        End If

        If (TabControl1.Alignment = TabAlignment.Left) Or (TabControl1.Alignment = TabAlignment.Right) Then

            ' We need to rotate the tab for left and right aligned tabs.

            Dim angle As Single = 90.0F
            If TabControl1.Alignment = TabAlignment.Left Then angle = 270.0F

            ' Rotate the drawing object to match the tab's alignment.

            Dim center As New PointF(tRect.Left + (tRect.Width \ 2), tRect.Top + (tRect.Height \ 2))
            e.Graphics.TranslateTransform(center.X, center.Y)
            e.Graphics.RotateTransform(angle)

            ' Invert the height and width parameters to accommodate the rotation transform.

            tRect = New Rectangle(-(tRect.Height \ 2), -(tRect.Width \ 2), tRect.Height, tRect.Width)
        End If

        ' Actually draw the tab.

        e.Graphics.FillRectangle(fillBrush, tRect)
        e.Graphics.DrawString(tPage.Text, e.Font, textBrush, tRect, sFormat)

        ' Reset the original transform.

        e.Graphics.ResetTransform()

        ' Clean up.

        fillBrush.Dispose()
        textBrush.Dispose()
        sFormat.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the full summary on whatever thread calls it; from the timer or the summary button,
    ''' that is the UI thread. The timer is switched off first, so a tick fires the summary once and
    ''' later runs come from the button. All section handlers must run before the copy below,
    ''' because Txt_all takes the boxes' current text.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        BackgroundWorker1.CancelAsync()
        Timer_Detect.Enabled = False
        Initial_OfficeVer_DataGridView()    '初始化PC_OfficeVer	
        Initial_battery_DataGridView()      '電池
        Initial_Computer_information_DataGridView()

        ' The EventArgs passed on here are either the DoWork arguments or Nothing, so handlers
        ' called this way must not depend on e.
        Btn_MotherBoard_Click(sender, e)
        btn_Graphics_card_Click(sender, e)
        Btn_Disk_Partition_Click(sender, e)
        Btn_Memory_Click(sender, e)
        Btn_Network_card_Click(sender, e)

        Btn_GetIP_Click(sender, e)
        Btn_Com_info_Click(sender, e)
        Btn_Battery_update_Click(sender, e)
        Btn_Get_Computer_Click(sender, e)
        Btn_Cpu_Click(sender, e)

        Btn_Office_ver_Click(sender, e)
        Btn_NTFS_Click(sender, e)
        ' Sections are appended in a fixed order that differs from the call order above, each
        ' followed by a separator line. Txt_showIP is filled but not included.
        Txt_all.Clear()
        Txt_all.Text &= Txt_windows_info.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_Mother_Board.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_Cpu.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_graphics_card.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= txt_DiskInfo.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_Memory.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_Network_card.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_ShowAllIP.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_ShowIPV4.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_ComPort_Information.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_Office_Ver.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf
        Txt_all.Text &= Txt_NTFS.Text & vbCrLf
        Txt_all.Text &= "=============================================================================" & vbCrLf

    End Sub

    Private Sub Form_09_PCinformation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting the timer here means the summary is built from a later tick, after Load has
        ' returned, rather than during Load itself.
        Timer_Detect.Enabled = True
    End Sub
    ''' <summary>
    ''' The timer tick and the summary button share this handler. Because the routine switches the
    ''' timer off, only the first tick triggers a run.
    ''' </summary>
    Private Sub Timer_Detect_Tick(sender As Object, e As EventArgs) Handles Timer_Detect.Tick, Btn_SystemSummary.Click
        BackgroundWorker1_DoWork(sender, Nothing) ' on the UI thread: DoWork fills the form's controls
    End Sub
    ''' <summary>
    ''' Cancelling the close and hiding the form keeps this instance and its filled boxes alive so
    ''' it can be shown again. The timer is stopped first so no tick rebuilds the summary while the
    ''' form is hidden.
    ''' </summary>
    Private Sub Form_09_PCinformation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer_Detect.Enabled = False
        BackgroundWorker1.CancelAsync()
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub
    Private Sub Btn_GetIP_Click(sender As Object, e As EventArgs) Handles Btn_GetIP.Click
        Txt_showIP.Text = Form_02_Binary_Main.GetIPaddress()
        Dim ipCount As Integer = 1
        Dim sb As New Text.StringBuilder
        For Each ni As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            For Each ip As IPAddressInformation In ni.GetIPProperties().UnicastAddresses
                sb.Append("IP #" & ipCount & ": " & ip.Address.ToString.ToUpper & vbCrLf)
                ipCount += 1
            Next
        Next
        Txt_ShowAllIP.Text = vbCrLf & "全部的IP:" & vbCrLf & sb.ToString.ToUpper
        sb.Clear()
        ipCount = 1
        For Each ni As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            For Each ip As IPAddressInformation In ni.GetIPProperties().UnicastAddresses
                If System.Net.IPAddress.IsLoopback(ip.Address) = False AndAlso
                 ip.Address.AddressFamily <> System.Net.Sockets.AddressFamily.InterNetworkV6 Then
                    sb.Append("IP #" & ipCount & ": " & ip.Address.ToString.ToUpper & vbCrLf)
                    ipCount += 1
                End If
            Next
        Next
        Txt_ShowIPV4.Text = vbCrLf & "只列出ipv4及非Loopback的IP:" & vbCrLf & sb.ToString.ToUpper
    End Sub
    ''' <summary>
    ''' Empties all three IP boxes before the Click handler refills them.
    ''' </summary>
    Private Sub Btn_GetIP_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_GetIP.MouseDown
        Txt_showIP.Text = ""
        Txt_ShowAllIP.Text = ""
        Txt_ShowIPV4.Text = ""
    End Sub
    ''' <summary>
    ''' Get_CpuId is called first so that CpuId holds its value by the time it is appended below.
    ''' </summary>
    Private Sub Btn_Get_Computer_Click(sender As Object, e As EventArgs) Handles Btn_Get_Computer.Click
        Get_CpuId()
        Txt_windows_info.Text = "Computer Information" & vbCrLf & vbCrLf
        Txt_windows_info.Text &= "Computer name: " & My.Computer.Name & vbCrLf
        Txt_windows_info.Text &= "Operating system name: " & My.Computer.Info.OSFullName & vbCrLf
        Txt_windows_info.Text &= "Operating system version: " & My.Computer.Info.OSVersion & vbCrLf
        Txt_windows_info.Text &= "Operating system platform: " & My.Computer.Info.OSPlatform & vbCrLf
        Txt_windows_info.Text &= "User name: " & Environment.UserName & vbCrLf
        Txt_windows_info.Text &= CpuId & vbCrLf
        Txt_windows_info.Text &= "Total memory: " & Get_Total_memory() & vbCrLf
        ' Clock.TickCount is in milliseconds since the system started. With this format, 93784000
        ' ms prints as "1.02:03:04", meaning 1 day, 2 hours, 3 minutes and 4 seconds.
        Txt_windows_info.Text &= "Up time: " & TimeSpan.FromMilliseconds(My.Computer.Clock.TickCount).ToString("d\.hh\:mm\:ss") & vbCrLf
    End Sub

End Class
