' Queries WMI for disk, partition, graphics, motherboard, CPU and memory details and writes them
' as labelled text into text boxes on this form. Most buttons work as a pair: the MouseDown
' handler clears the target box, then the Click handler runs one or more ManagementObjectSearcher
' queries, turns each returned instance into lines and assigns or appends them. Byte counts are
' divided by 1024 three times to give gigabytes. Depending on the method, a failure shows up
' either as a message box from the Click handler or as error text placed in the output itself.
Imports System.Management
Imports System.Text

Partial Public Class Form_09_PCinformation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a two-part report in txt_DiskInfo: first each physical drive with its own partitions,
    ''' then a flat list of every partition WMI reports. Each part has its own Try, so a failure in
    ''' the first part still lets the second run. Either Catch replaces the whole box text, so an
    ''' error in the second part discards everything written before it.
    ''' </summary>
    Private Function Disk_Partition_info() As String
        Try

            ' Counts drives in the order Win32_DiskDrive returns them and is passed to
            ' Form_00_index.Get_PscDrv_SNo. The serial shown for a drive therefore rests on that
            ' method using the same ordering.
            Dim driveIndex As Byte = 0
            ' The box is reset here rather than appended to, so calling this twice does not
            ' duplicate the report.
            txt_DiskInfo.Text = ""
            txt_DiskInfo.AppendText("Disk_Partition" & vbCrLf & vbCrLf)

            ' Create a ManagementObjectSearcher to retrieve disk drive information
            Dim searcher_Disk_Drive As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
            Dim Total_partition As Integer = 0

            ' Iterate through each disk drive
            For Each diskDrive As ManagementObject In searcher_Disk_Drive.Get()
                Dim model As String = diskDrive("Model").ToString()
                Dim interfaceType As String = diskDrive("InterfaceType").ToString()
                ' Get the disk partition information
                Dim partitionString As String = String.Format("ASSOCIATORS OF {{Win32_DiskDrive.DeviceID='{0}'}} WHERE AssocClass=Win32_DiskDriveToDiskPartition", diskDrive("DeviceID"))
                Dim partitionSearcher As New ManagementObjectSearcher(partitionString)
                Dim partitionCollection As ManagementObjectCollection = partitionSearcher.Get()

                ' Display the partition information
                txt_DiskInfo.AppendText($"Drive Model: {model}, Type: {interfaceType}{Environment.NewLine}")
                txt_DiskInfo.AppendText($"Partitions:{Environment.NewLine}")

                For Each partition As ManagementObject In partitionCollection
                    Dim partitionName As String = partition("Name").ToString()
                    ' Size is in bytes and the divisor is 1024 cubed. For example, 536870912000
                    ' bytes gives 500, which the F3 format prints as 500.000.
                    Dim partitionSize As Double = Convert.ToInt64(partition("Size")) / (1024 * 1024 * 1024)
                    txt_DiskInfo.AppendText($"  Partition Name:    {partitionName}, Size:    {partitionSize:F3} GB{Environment.NewLine}")
                Next
                ' The serial line follows that drive's partition lines, so each drive's block
                ' reads model, partitions, serial.
                txt_DiskInfo.AppendText("  SerialNumber:      " + Form_00_index.Get_PscDrv_SNo(driveIndex) & Environment.NewLine)
                ' Adds the count from the per-drive query, so the total sums partitions across all
                ' drives. With no drives it stays 0.
                Total_partition += partitionCollection.Count
                driveIndex += 1
            Next

            txt_DiskInfo.AppendText($"Total number of partitions: {Total_partition}")
            txt_DiskInfo.AppendText(Environment.NewLine)
            txt_DiskInfo.AppendText("---------------------------------------------------------------")
            txt_DiskInfo.AppendText(Environment.NewLine)
        Catch ex As Exception
            txt_DiskInfo.Text = "Error retrieving disk partition information. 001"
        End Try

        Try
            ' This second query is independent of the drives above. It lists partitions by their
            ' own DeviceID without grouping them under a drive.
            Dim partitionSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_DiskPartition")
            Dim partitionCollection As ManagementObjectCollection = partitionSearcher.Get()

            ' Print Disk partitions information  002
            txt_DiskInfo.AppendText(Environment.NewLine & "Partitions: " & Environment.NewLine)
            For Each queryObj As ManagementObject In partitionCollection
                txt_DiskInfo.AppendText("Partition               " & queryObj("DeviceID") & Environment.NewLine)
                txt_DiskInfo.AppendText("  Type:                 " & queryObj("Type") & Environment.NewLine)
                ' Val reads the leading numeric text of the value, so a missing or non-numeric
                ' Size becomes 0 instead of throwing.
                Dim DiskBytes As Long = Val(queryObj("Size"))
                txt_DiskInfo.AppendText("  Size:                 " & Long_to_Double_to_Str(DiskBytes) & " G bytes" & Environment.NewLine)
                txt_DiskInfo.AppendText("  Bootable:             " & queryObj("Bootable") & Environment.NewLine)
                txt_DiskInfo.AppendText("  Primary Partition:    " & queryObj("PrimaryPartition") & Environment.NewLine)
                txt_DiskInfo.AppendText("  Number of Blocks:     " & queryObj("NumberOfBlocks") & Environment.NewLine)
                txt_DiskInfo.AppendText(Environment.NewLine)
            Next
        Catch ex As Exception
            txt_DiskInfo.Text = "Error retrieving disk partition information. 002"
        End Try

    End Function
    ''' <summary>
    ''' Classifies video controllers as dedicated or integrated, separately checks for NVIDIA by
    ''' name, then lists every controller with its maker and memory. Only one of the two
    ''' classification box pairs gets text; the other keeps the empty text left by the MouseDown
    ''' handler.
    ''' </summary>
    Private Sub btn_Graphics_card_Click(sender As Object, e As EventArgs) Handles Btn_graphics_card.Click

        Try
            '獨顯 Win32_VideoController
            Dim query As New SelectQuery("Win32_VideoController")

            Dim searcher As New ManagementObjectSearcher(query)
            Dim dedicatedGPUFound As Boolean = False
            Dim dedicatedGPUName As String = String.Empty
            Dim integratedGPUName As String = String.Empty

            ' Loop through each video controller
            For Each obj As ManagementObject In searcher.Get
                Dim pnpDeviceID As String = obj("PNPDeviceID").ToString()
                Dim name As String = obj("Name").ToString()

                ' Integrated graphics lie on the PCI bus as well, so the classification rests on
                ' the vendor in the device ID: an NVIDIA (VEN_10DE) or AMD (VEN_1002) controller
                ' counts as dedicated. With several controllers of one kind, the last one
                ' enumerated wins, while the NVIDIA loop below keeps the first match.
                If pnpDeviceID.Contains("PCI\VEN_10DE") OrElse pnpDeviceID.Contains("PCI\VEN_1002") Then
                    dedicatedGPUFound = True
                    dedicatedGPUName = name
                Else
                    integratedGPUName = name
                End If
            Next

            ' Print the dedicated GPU name if found, or the integrated GPU name if no dedicated GPU is found
            If dedicatedGPUFound Then
                Txt_graphics_card_1.Text = "Dedicated GPU"
                Txt_graphics_card_2.Text = dedicatedGPUName
            End If
            ' With no dedicated controller, integratedGPUName holds the last other controller
            ' seen. It stays empty if WMI returned no controllers at all.
            If Not dedicatedGPUFound Then
                Txt_graphics_card_3.Text = "Integrated GPU"
                Txt_graphics_card_4.Text = integratedGPUName
            End If
            '獨顯 Win32_VideoController

            '檢查是否有 NVIDIA GPU
            Dim nvidiaGpuFound As Boolean = False
            Dim nvidiaGpuName As String = String.Empty

            ' Calling Get again reruns the query rather than reusing the earlier results. ToUpper
            ' makes the match case-insensitive, and Exit For keeps the first NVIDIA name found.
            For Each graphicsCardObject As ManagementObject In searcher.Get
                Dim name As String = graphicsCardObject("Name").ToString()
                If name.ToUpper().Contains("NVIDIA") Then
                    nvidiaGpuFound = True
                    nvidiaGpuName = name
                    Exit For
                End If
            Next
            If nvidiaGpuFound Then
                Txt_graphics_card_5.Text = "NVIDIA GPU Found"
                Txt_graphics_card_6.Text = nvidiaGpuName
            Else
                ' The explicit else branch writes "No NVIDIA GPU" into box 5, so box 5 always has
                ' text after a successful run.
                Txt_graphics_card_5.Text = "No NVIDIA GPU"
                Txt_graphics_card_6.Text = String.Empty
            End If
            '檢查是否有 NVIDIA GPU

            '顯卡資訊
            Dim searcher_deploy As New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
            Dim Display_information As String = ""

            Display_information += "Graphics_card" & vbCrLf & vbCrLf

            ' A third query over the same class. If any controller lacks Name,
            ' AdapterCompatibility, AdapterRAM or VideoMemoryType, ToString throws and control
            ' jumps to the Catch. The message box then appears and the list box stays unfilled.
            For Each queryObj As ManagementObject In searcher_deploy.Get()
                Display_information += "Model：           " & queryObj("Name").ToString() & Environment.NewLine
                Display_information += "Maker：           " & queryObj("AdapterCompatibility").ToString() & Environment.NewLine
                Dim Display_RAM As Long = Val(queryObj("AdapterRAM"))
                ' Shows both the converted figure and the raw AdapterRAM byte value as WMI
                ' returned it.
                Display_information += "RAM size：        " & Long_to_Double_to_Str(Display_RAM) & " G   <--  " & queryObj("AdapterRAM").ToString() & Environment.NewLine
                Display_information += "VideoMemoryType ：" & queryObj("VideoMemoryType").ToString() & Environment.NewLine
                Display_information += Environment.NewLine
            Next
            Txt_graphics_card.Text = Display_information

            TextBox10.Text = GetHardwareAcceleratedGpuSchedulingStatus()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub btn_graphics_card_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_graphics_card.MouseDown
        ' Every graphics box is cleared before Click fires.
        Txt_graphics_card_1.Clear()
        Txt_graphics_card_2.Clear()
        Txt_graphics_card_3.Clear()
        Txt_graphics_card_4.Clear()
        Txt_graphics_card_5.Clear()
        Txt_graphics_card_6.Clear()
        Txt_graphics_card.Clear()
        TextBox10.Clear()
    End Sub
    ''' <summary>
    ''' Writes maker, model and serial in that order. An exception from any of the three calls stops
    ''' the remaining lines and shows a message box, and the lines already written stay in the box.
    ''' </summary>
    Private Sub Btn_MotherBoard_Click(sender As Object, e As EventArgs) Handles Btn_MotherBoard.Click
        Try
            Txt_Mother_Board.Text = "Mother_Board" & vbCrLf & vbCrLf
            Txt_Mother_Board.Text += "Motherboard maker :         " & Get_MB_maker() & Environment.NewLine
            Txt_Mother_Board.Text += "Motherboard model :         " & Get_MB_model() & Environment.NewLine
            Txt_Mother_Board.Text += "Motherboard serial number : " & Form_00_index.Get_MB_SNo() & Environment.NewLine

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_MotherBoard_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MotherBoard.MouseDown
        Txt_Mother_Board.Clear()
    End Sub
    Private Function Get_MB_maker() As String
        ' Late-bound COM access through the WMI moniker: InstancesOf returns the Win32_BaseBoard
        ' instances, and the indexer picks the one whose key Tag is "Base Board". Trim strips
        ' padding around the manufacturer text. Late binding like this compiles only with Option
        ' Strict Off.
        Return GetObject("winmgmts:").InstancesOf("Win32_BaseBoard")("Win32_BaseBoard.Tag=""Base Board""").Manufacturer.ToString.Trim
    End Function
    Private Function Get_MB_model() As String
        ' Same lookup as Get_MB_maker, reading Product instead of Manufacturer.
        Return GetObject("winmgmts:").InstancesOf("Win32_BaseBoard")("Win32_BaseBoard.Tag=""Base Board""").Product.ToString.Trim
    End Function
    Private Sub Btn_Cpu_Click(sender As Object, e As EventArgs) Handles Btn_Cpu.Click
        Try

            ' Disabling the button blocks another click while the WMI queries run on the UI
            ' thread. It is re-enabled only after both the CPU and temperature lines are written.
            Btn_Cpu.Enabled = False
            Txt_Cpu.Text = ""
            Txt_Cpu.Text += "CPU" & vbCrLf & vbCrLf
            Txt_Cpu.Text += GetCpuInfo_003() & Environment.NewLine
            ' Cpu_temperature returns an empty string when no thermal zone exists, so the label
            ' then ends with nothing after it.
            Txt_Cpu.Text += "CPU temperature :          " & Cpu_temperature() & Environment.NewLine
            Btn_Cpu.Enabled = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Cpu_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Cpu.MouseDown
        Txt_Cpu.Clear()
    End Sub

    ''' <summary>
    ''' Each ToString call throws if the property is Nothing. Only ManagementException is caught
    ''' here, so such an exception reaches the caller.
    ''' </summary>
    Private Function GetCpuInfo() As String
        Dim sb As New StringBuilder()

        Try
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")

            For Each obj As ManagementObject In searcher.Get()
                sb.AppendLine("名稱 (Name): " & obj("Name").ToString())
                sb.AppendLine("代號 (Caption): " & obj("Caption").ToString())
                sb.AppendLine("代號 (DeviceID): " & obj("DeviceID").ToString())
                sb.AppendLine("封裝 (SocketDesignation): " & obj("SocketDesignation").ToString())
                sb.AppendLine("製造商 (Manufacturer): " & obj("Manufacturer").ToString())
                sb.AppendLine("核心數 (NumberOfCores): " & obj("NumberOfCores").ToString())
                sb.AppendLine()
            Next
        Catch ex As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & ex.Message)
        End Try

        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Concatenating with &amp; turns a missing property into empty text rather than an exception.
    ''' A processor without L3CacheSize still yields a line that ends in " KB". Several processors
    ''' are appended back to back with no blank line between them.
    ''' </summary>
    Private Function GetCpuInfo_003() As String

        Dim sb As New StringBuilder()

        Try
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")

            For Each obj As ManagementObject In searcher.Get()
                sb.AppendLine("Name:                      " & obj("Name"))
                sb.AppendLine("Description:               " & obj("Description"))
                sb.AppendLine("ProcessorId:               " & obj("ProcessorId"))
                sb.AppendLine("NumberOfCores:             " & obj("NumberOfCores"))
                sb.AppendLine("NumberOfLogicalProcessors: " & obj("NumberOfLogicalProcessors"))
                sb.AppendLine("SocketDesignation:         " & obj("SocketDesignation"))
                sb.AppendLine("MaxClockSpeed:             " & obj("MaxClockSpeed") & " MHz")
                sb.AppendLine("CurrentClockSpeed:         " & obj("CurrentClockSpeed") & " MHz")
                sb.AppendLine("L2CacheSize:               " & obj("L2CacheSize") & " KB")
                sb.AppendLine("L3CacheSize:               " & obj("L3CacheSize") & " KB")
                sb.AppendLine("DataWidth:                 " & obj("DataWidth") & " bits")
            Next
        Catch ex As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & ex.Message)
        End Try

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Collects lines in a plain string. On any exception the partial text is replaced by a single
    ''' "Error: " line.
    ''' </summary>
    Private Function GetCpuInfo_002() As String
        Dim finalStr As String = ""
        Try
            Dim searcher As New ManagementObjectSearcher("select * from Win32_Processor")
            For Each mo As ManagementObject In searcher.Get()
                finalStr &= "Name:                      " & mo("Name").ToString() & Environment.NewLine
                finalStr &= "ProcessorId:               " & mo("ProcessorId").ToString() & Environment.NewLine
                finalStr &= "Description:               " & mo("Description").ToString() & Environment.NewLine
                finalStr &= "Manufacturer:              " & mo("Manufacturer").ToString() & Environment.NewLine
                finalStr &= "Socket:                    " & mo("SocketDesignation").ToString() & Environment.NewLine
                finalStr &= "NumberOfCores:             " & mo("NumberOfCores").ToString() & Environment.NewLine
                finalStr &= "NumberOfLogicalProcessors: " & mo("NumberOfLogicalProcessors").ToString() & Environment.NewLine
                finalStr &= "CurrentClockSpeed:         " & mo("CurrentClockSpeed").ToString() & " MHz" & Environment.NewLine
            Next
        Catch ex As Exception
            finalStr = "Error: " & ex.Message
        End Try
        Return finalStr
    End Function
    Private Function Cpu_temperature() As String
        Dim finalStr As String = ""
        Try
            ' MSAcpi_ThermalZoneTemperature lives in the root\WMI namespace, not the default
            ' root\cimv2. Reading it commonly needs elevation, which the Catch message points to.
            Dim searcher As New ManagementObjectSearcher("root\WMI", "SELECT * FROM MSAcpi_ThermalZoneTemperature")
            For Each obj As ManagementObject In searcher.Get()

                Dim temperatureKelvin As Double = CDbl(obj("CurrentTemperature"))
                ' CurrentTemperature is in tenths of a kelvin. For example, 3132 gives (3132 -
                ' 2732) / 10 = 40 °C.
                Dim temperatureCelsius As Double = (temperatureKelvin - 2732) / 10.0
                finalStr = temperatureCelsius.ToString() & " °C"

                ' Only the first thermal zone is reported.
                Exit For

            Next
        Catch ex As Exception
            ' The leading line break puts the message on its own line below the label in Txt_Cpu.
            finalStr = vbCrLf & "An error occured --> You may need to run application as Administrator."
        End Try
        Return finalStr
    End Function

    Private Sub Btn_Memory_Click(sender As Object, e As EventArgs) Handles Btn_Memory.Click
        Try
            Txt_Memory.Text = ""
            Txt_Memory.Text += "Memory" & vbCrLf & vbCrLf
            ' GetMemoryInfo catches its own ManagementException, so a failed query still appends
            ' whatever modules were read, followed by the total.
            Dim memoryInfo As String = GetMemoryInfo()
            Txt_Memory.Text += memoryInfo
            Txt_Memory.Text += Environment.NewLine
            ' The total comes from the operating system through My.Computer.Info rather than from
            ' summing the per-module capacities listed above.
            Txt_Memory.Text += "Total_Capacity: " & Get_Total_memory() & Environment.NewLine
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Memory_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Memory.MouseDown
        Txt_Memory.Clear()
    End Sub

    Private Function GetMemoryInfo() As String
        Dim sb As New StringBuilder()

        Try
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMemory")

            For Each obj As ManagementObject In searcher.Get()
                ' CULng converts the Capacity byte count for FormatMemorySize. A missing Capacity
                ' throws, and since only ManagementException is caught here, that exception
                ' reaches the Click handler.
                sb.AppendLine("Capacity:       " & FormatMemorySize(CULng(obj("Capacity"))))
                sb.AppendLine("Speed:          " & obj("Speed").ToString() & " MHz")
                sb.AppendLine("Manufacturer:   " & obj("Manufacturer").ToString())

                ' SMBIOSMemoryType is a numeric code, passed here as text to GetMemoryType__ to
                ' get a readable name.
                sb.AppendLine("MemoryType:     " & GetMemoryType__(obj("SMBIOSMemoryType").ToString()))
                sb.AppendLine()
            Next
        Catch ex As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & ex.Message)
        End Try

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Converts to Double before dividing so the result keeps its fraction. For example, 8589934592
    ''' bytes gives 8.000 GB and 17179869184 gives 16.000 GB.
    ''' </summary>
    Private Function FormatMemorySize(sizeInBytes As ULong) As String
        Dim sizeInGB As Double = CDbl(sizeInBytes)
        sizeInGB = sizeInGB / 1024 / 1024 / 1024

        Return sizeInGB.ToString("F3") & " GB"
    End Function
    Private Function Get_Total_memory() As String
        ' TotalPhysicalMemory is already a ULong, so it goes straight into FormatMemorySize
        ' without conversion.
        Return FormatMemorySize(My.Computer.Info.TotalPhysicalMemory)
    End Function

    ''' <summary>
    ''' Codes without a Case, such as 23 or anything above 35, return "Unknown".
    ''' </summary>
    Private Function GetMemoryType(memoryType As UShort) As String
        Dim memoryTypeStr As String

        ' Select Case matches by value, so listing 26 before 25 has no effect. For example, 26
        ' yields "DDR4" and 34 yields "DDR5".
        Select Case memoryType
            Case 0
                memoryTypeStr = "Reserved"
            Case 1
                memoryTypeStr = "Other"
            Case 2
                memoryTypeStr = "DRAM"
            Case 3
                memoryTypeStr = "Synchronous DRAM"
            Case 4
                memoryTypeStr = "Cache DRAM"
            Case 5
                memoryTypeStr = "EDO"
            Case 6
                memoryTypeStr = "EDRAM"
            Case 7
                memoryTypeStr = "VRAM"
            Case 8
                memoryTypeStr = "SRAM"
            Case 9
                memoryTypeStr = "RAM"
            Case 10
                memoryTypeStr = "ROM"
            Case 11
                memoryTypeStr = "FLASH"
            Case 12
                memoryTypeStr = "EEPROM"
            Case 13
                memoryTypeStr = "FEPROM"
            Case 14
                memoryTypeStr = "EPROM"
            Case 15
                memoryTypeStr = "CDRAM"
            Case 16
                memoryTypeStr = "3DRAM"
            Case 17
                memoryTypeStr = "SDRAM"
            Case 18
                memoryTypeStr = "SGRAM"
            Case 19
                memoryTypeStr = "RDRAM"
            Case 20
                memoryTypeStr = "DDR"
            Case 21
                memoryTypeStr = "DDR2"
            Case 22
                memoryTypeStr = "DDR2 FB-DIMM"
            Case 24
                memoryTypeStr = "DDR3"
            Case 26
                memoryTypeStr = "DDR4"
            Case 25
                memoryTypeStr = "FBD2"
            Case 27
                memoryTypeStr = "LPDDR"
            Case 28
                memoryTypeStr = "LPDDR2"
            Case 29
                memoryTypeStr = "LPDDR3"
            Case 30
                memoryTypeStr = "LPDDR4"
            Case 31
                memoryTypeStr = "Logical non-volatile device"
            Case 32
                memoryTypeStr = "HBM (High Bandwidth Memory)"
            Case 33
                memoryTypeStr = "HBM2"
            Case 34
                memoryTypeStr = "DDR5"
            Case 35
                memoryTypeStr = "LPDDR5"
            Case Else
                memoryTypeStr = "Unknown"
        End Select
        Return memoryTypeStr
    End Function

    ''' <summary>
    ''' Prints the raw SMBIOSMemoryType number without mapping it to a name.
    ''' </summary>
    Private Function GetMemoryDetails() As String
        Dim sb As New StringBuilder()

        Try
            Dim searcher As New ManagementObjectSearcher("Select * FROM Win32_PhysicalMemory")

            For Each obj As ManagementObject In searcher.Get()
                ' Math.Round to two places drops trailing zeros in the text, so 17179869184 bytes
                ' shows as "16 GB" and 8053063680 as "7.5 GB".
                sb.AppendLine("容量: " & Math.Round(Convert.ToDouble(obj("Capacity")) / 1024 / 1024 / 1024, 2).ToString() & " GB")
                sb.AppendLine("速度: " & obj("Speed").ToString() & " MHz")
                sb.AppendLine("製造廠商: " & obj("Manufacturer").ToString())
                sb.AppendLine("世代: " & obj("SMBIOSMemoryType").ToString())
                sb.AppendLine("--------------")
            Next
        Catch ex As ManagementException
            MessageBox.Show("WMI 查詢錯誤: " & ex.Message)
        End Try

        Return sb.ToString()
    End Function

End Class
