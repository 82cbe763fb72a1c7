Imports System.Reflection

''' <summary>
''' Form_09's jobs through its buttons; WMI and the board/disk serials answer through the WMI
''' stand-in. The battery (SystemInformation.PowerStatus) and Office (Type.GetTypeFromProgID) jobs
''' cannot run under Mono and have no test.
''' </summary>
Public Class Form_09_PCinformationTests
    Private Shared F As Form_09_PCinformation

    ''' <summary>Clicks a button of the form (on any tab) and returns the text of the box it fills.</summary>
    Private Shared Function Click(button As String, box As String) As String
        If F Is Nothing Then F = New Form_09_PCinformation()
        Dim b = F.Controls.Find(button, True)(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
        Return F.Controls.Find(box, True)(0).Text
    End Function

    <Fact>
    Public Sub ComputerOverview()
        Ui.Run(Sub()
                   Dim t = Click("Btn_Get_Computer", "Txt_windows_info")
                   Assert.Contains("Computer name: " & Environment.MachineName, t)
                   Assert.Contains("CPU ID : ", t)
                   Assert.Matches("Total memory: \d+\.\d{3} GB", t)
               End Sub)
    End Sub

    <Fact>
    Public Sub MotherBoard()
        Ui.Run(Sub() Assert.Matches("maker :.*\n.*model :.*\n.*serial number :", Click("Btn_MotherBoard", "Txt_Mother_Board")))
    End Sub

    <Fact>
    Public Sub Cpu()
        Ui.Run(Sub() Assert.Contains(Environment.ProcessorCount.ToString, Click("Btn_Cpu", "Txt_Cpu")))
    End Sub

    <Fact>
    Public Sub GraphicsCards()
        Ui.Run(Sub()
                   Assert.StartsWith("Graphics_card", Click("Btn_graphics_card", "Txt_graphics_card"))
                   Assert.Contains("NVIDIA", F.Txt_graphics_card_5.Text) ' the last step ran (this machine has no video controller)
               End Sub)
    End Sub

    <Fact>
    Public Sub DisksWithPartitions()
        Ui.Run(Sub()
                   Dim t = Click("Btn_Disk_Partition", "txt_DiskInfo")
                   Assert.DoesNotContain("Error", t)
                   Assert.Contains("Total number of partitions:", t)
               End Sub)
    End Sub

    <Fact>
    Public Sub MemoryModulesAndTotal()
        Ui.Run(Sub()
                   Assert.Matches("Total_Capacity: \d+\.\d{3} GB", Click("Btn_Memory", "Txt_Memory"))
                   ' a module's SMBIOSMemoryType 26 (this machine's stand-in lists none) is DDR4
                   Dim memoryType = GetType(Form_09_PCinformation).GetMethod("GetMemoryType__", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Assert.Equal("DDR4", memoryType.Invoke(F, {"26"}))
                   ' the form's other table, by number: SMBIOS 34 (0x22) is DDR5
                   Dim memoryTypeByNumber = GetType(Form_09_PCinformation).GetMethod("GetMemoryType", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Assert.Equal("DDR5", memoryTypeByNumber.Invoke(F, {CUShort(34)}))
               End Sub)
    End Sub

    <Fact>
    Public Sub NetworkAdapters()
        Ui.Run(Sub() Assert.Matches("Interface Name: .*\r\nDescription: .*\r\nMAC Address: ", Click("Btn_Network_card", "Txt_Network_card")))
    End Sub

    <Fact>
    Public Sub ThisPcsIPs()
        Ui.Run(Sub() Assert.Contains("127.0.0.1", Click("Btn_GetIP", "Txt_ShowAllIP")))
    End Sub

    <Fact>
    Public Sub ComPorts()
        Ui.Run(Sub() Assert.Contains("COM", Click("Btn_Com_info", "Txt_ComPort_Information")))
    End Sub

    <Fact>
    Public Sub DrivesFreeAndTotal()
        Ui.Run(Sub() Assert.Matches("Total size of drive: +\d+\.\d{3} G bytes", Click("Btn_NTFS", "Txt_NTFS")))
    End Sub

    <Fact>
    Public Sub SystemSummary()
        Ui.Run(Sub()
                   Global.WindowsApp1.My.MyProject.Forms.Form_09_PCinformation = Nothing ' not yet loaded, as at the program's start
                   F = Global.WindowsApp1.My.MyProject.Forms.Form_09_PCinformation
                   F.Show() ' as the start form opens it: Load arms the detect timer, whose tick builds the summary
                   Assert.True(Ui.PumpUntil(Function() F.Txt_all.Text.Contains("NTFS"), 30000), F.Txt_all.Text)
                   F.Txt_all.Clear()
                   Assert.Contains("NTFS", Click("Btn_SystemSummary", "Txt_all")) ' built again at once, on the UI thread
                   F.Close()
               End Sub)
    End Sub
End Class
