' Stand-in for System.Management (WMI), whose queries Mono leaves unimplemented, and for the "winmgmts:"
' moniker of Microsoft.VisualBasic's GetObject. Only the types and members the forms call. It answers the WQL
' classes the forms name from this machine's /proc and /sys; what Linux does not tell stays empty ("").
Namespace Global.System.Management
    Public Class ManagementException
        Inherits SystemException
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ObjectQuery
        Public Property QueryString As String
        Public Sub New(query As String)
            QueryString = query
        End Sub
    End Class

    Public Class SelectQuery
        Inherits ObjectQuery
        ' As in WMI, a class name alone stands for "SELECT * FROM" that class.
        Public Sub New(queryOrClassName As String)
            MyBase.New(If(queryOrClassName.TrimStart().StartsWith("select", StringComparison.OrdinalIgnoreCase), queryOrClassName, "SELECT * FROM " & queryOrClassName))
        End Sub
    End Class

    ''' <summary>One WMI instance; its properties are read by name, early bound (obj("Name")) or late bound (obj.Name).</summary>
    Public Class ManagementBaseObject
        Inherits Dynamic.DynamicObject
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                If Not Properties.ContainsKey(propertyName) Then Throw New ManagementException("Not found")
                Return Properties(propertyName)
            End Get
        End Property
        Public Overrides Function TryGetMember(binder As Dynamic.GetMemberBinder, ByRef result As Object) As Boolean
            result = Item(binder.Name)
            Return True
        End Function
        Public Sub Dispose()
            Properties.Clear()
        End Sub
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Public Property Scope As String
        Public Property Query As ObjectQuery
        Public Sub New(queryString As String)
            Me.New("root\cimv2", queryString)
        End Sub
        Public Sub New(scope As String, queryString As String)
            Me.Scope = scope
            Query = New ObjectQuery(queryString)
        End Sub
        Public Sub New(query As ObjectQuery)
            Me.New("root\cimv2", query.QueryString)
        End Sub
        Public Function [Get]() As ManagementObjectCollection
            ' Scope is ignored, so every query is answered from this machine whatever namespace
            ' was given. MSAcpi_ThermalZoneTemperature therefore answers even under root\cimv2,
            ' where WMI has no such class because it lives in root\WMI.
            Return Global.Platform.Wmi.Run(Query.QueryString)
        End Function
        Public Sub Dispose()
            Query = Nothing
        End Sub
    End Class
End Namespace

Namespace Global.WindowsApp1
    ''' <summary>Shadows Microsoft.VisualBasic's GetObject for the program's code: "winmgmts:" answers through the WMI stand-in.</summary>
    Public Module WmiMoniker
        Public Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
            If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then Return New Global.Platform.SWbemServices()
            Return Interaction.GetObject(PathName, [Class])
        End Function
    End Module
End Namespace

Namespace Global.Platform
    ''' <summary>What GetObject("winmgmts:") returns: InstancesOf(class)(objectPath).</summary>
    Public Class SWbemServices
        Public Function InstancesOf(className As String) As SWbemObjectSet
            Return New SWbemObjectSet(Wmi.Run("SELECT * FROM " & className))
        End Function
    End Class

    Public Class SWbemObjectSet
        Private ReadOnly Items As Management.ManagementObjectCollection
        Friend Sub New(items As Management.ManagementObjectCollection)
            Me.Items = items
        End Sub
        ''' <summary>An object path such as Win32_PhysicalMedia.Tag="\\\\.\\PHYSICALDRIVE0" (backslashes doubled).</summary>
        Default Public ReadOnly Property Item(objectPath As String) As Management.ManagementObject
            Get
                Dim m = Regex.Match(objectPath, "\.(\w+)=""(.*)""$")
                Dim key = m.Groups(2).Value.Replace("\\", "\")
                For Each o In Items
                    If String.Equals(CStr(o(m.Groups(1).Value)), key, StringComparison.OrdinalIgnoreCase) Then Return o
                Next
                Throw New Management.ManagementException("Not found: " & objectPath)
            End Get
        End Property
    End Class

    ''' <summary>Runs a WQL query ("SELECT * FROM class [WHERE p = 'v' AND ...]", "ASSOCIATORS OF {class.key='v'} WHERE AssocClass=...").</summary>
    Friend Module Wmi
        Friend Function Run(wql As String) As Management.ManagementObjectCollection
            Dim result As New Management.ManagementObjectCollection()
            Dim sel = Regex.Match(wql, "^\s*select\s+\*\s+from\s+(\w+)(?:\s+where\s+(.+?))?\s*$", RegexOptions.IgnoreCase)
            If sel.Success Then
                Dim conditions = If(sel.Groups(2).Success, Regex.Split(sel.Groups(2).Value, "\s+and\s+", RegexOptions.IgnoreCase), New String() {})
                For Each o In Instances(sel.Groups(1).Value)
                    If conditions.All(Function(c) Matches(o, c)) Then result.Add(o)
                Next
                Return result
            End If
            Dim assoc = Regex.Match(wql, "^\s*associators\s+of\s+\{(\w+)\.(\w+)='(.*)'\}\s+where\s+AssocClass\s*=\s*(\w+)\s*$", RegexOptions.IgnoreCase)
            ' Only two query forms are understood: SELECT * with equality conditions joined by
            ' AND, and associators through Win32_DiskDriveToDiskPartition. A property list, OR,
            ' LIKE or any other association class throws Invalid query here, while WMI accepts
            ' them.
            If Not assoc.Success OrElse assoc.Groups(4).Value.ToUpperInvariant() <> "WIN32_DISKDRIVETODISKPARTITION" Then Throw New Management.ManagementException("Invalid query")
            For Each drive In Instances(assoc.Groups(1).Value).Where(Function(d) CStr(d(assoc.Groups(2).Value)) = assoc.Groups(3).Value)
                result.AddRange(Instances("Win32_DiskPartition").Where(Function(p) p("DiskIndex") = drive("Index")))
            Next
            Return result
        End Function

        Private Function Matches(o As Management.ManagementObject, condition As String) As Boolean
            Dim m = Regex.Match(condition, "^\s*(\w+)\s*=\s*'?(.*?)'?\s*$")
            Return String.Equals(CStr(o(m.Groups(1).Value)), m.Groups(2).Value, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function Obj(ParamArray nameValue() As Object) As Management.ManagementObject
            Dim o As New Management.ManagementObject()
            For i = 0 To nameValue.Length - 1 Step 2
                o.Properties(CStr(nameValue(i))) = nameValue(i + 1)
            Next
            Return o
        End Function

        Private Function Read(path As String) As String
            Return If(IO.File.Exists(path), IO.File.ReadAllText(path).Trim(), "")
        End Function

        Private Function Instances(className As String) As List(Of Management.ManagementObject)
            Dim list As New List(Of Management.ManagementObject)
            Select Case className.ToUpperInvariant()
                Case "WIN32_PROCESSOR"
                    For Each c In CpuInfo().GroupBy(Function(d) Field(d, "physical id")).Select(Function(g) g.First())
                        Dim n = Field(c, "processor"), lm = (" " & Field(c, "flags") & " ").Contains(" lm ")
                        Dim arch = If(lm, If(Field(c, "vendor_id") = "GenuineIntel", "Intel64", "AMD64"), "x86")
                        Dim desc = $"{arch} Family {Field(c, "cpu family")} Model {Field(c, "model")} Stepping {Field(c, "stepping")}"
                        Dim maxKHz = Read($"/sys/devices/system/cpu/cpu{n}/cpufreq/cpuinfo_max_freq")
                        ' NumberOfCores, NumberOfLogicalProcessors, MaxClockSpeed,
                        ' CurrentClockSpeed and the cache sizes come back as strings, or "" where
                        ' Linux does not tell. WMI gives UInt32 values or Nothing for these.
                        list.Add(Obj("DeviceID", "CPU" & list.Count, "Name", Field(c, "model name"), "Caption", desc, "Description", desc,
                                     "Manufacturer", Field(c, "vendor_id"), "ProcessorId", CpuId(n), "NumberOfCores", Field(c, "cpu cores"),
                                     "NumberOfLogicalProcessors", Field(c, "siblings"), "SocketDesignation", If(DmiStrings(4, 4).FirstOrDefault(), ""),
                                     "MaxClockSpeed", If(maxKHz = "", "", CStr(CLng(maxKHz) \ 1000)), "CurrentClockSpeed", CStr(CInt(Val(Field(c, "cpu MHz")))),
                                     "L2CacheSize", CacheKB(n, "2"), "L3CacheSize", CacheKB(n, "3"), "DataWidth", If(lm, 64, 32)))
                    Next
                Case "WIN32_BASEBOARD"
                    Dim id = "/sys/class/dmi/id/board_"
                    list.Add(Obj("Tag", "Base Board", "Manufacturer", Read(id & "vendor"), "Product", Read(id & "name"), "SerialNumber", Read(id & "serial"), "Version", Read(id & "version")))
                Case "WIN32_DISKDRIVE", "WIN32_PHYSICALMEDIA"
                    For Each disk In Disks()
                        Dim index = list.Count, sys = "/sys/block/" & disk
                        Dim path = Realpath(sys)
                        Dim bus = If(path.Contains("/usb"), "USB", If(path.Contains("/ata"), "IDE", "SCSI"))
                        Dim serial = Read(sys & "/device/serial")
                        If serial = "" Then serial = Read(sys & "/serial")
                        list.Add(Obj("DeviceID", "\\.\PHYSICALDRIVE" & index, "Tag", "\\.\PHYSICALDRIVE" & index, "Index", index, "Model", Read(sys & "/device/model"),
                                     "InterfaceType", bus, "Size", CULng(Val(Read(sys & "/size"))) * 512UL, "SerialNumber", serial,
                                     "Partitions", Partitions(disk).Count))
                    Next
                Case "WIN32_DISKPARTITION"
                    Dim disk = 0
                    For Each d In Disks()
                        For Each p In Partitions(d)
                            Dim number = CInt(Read(p & "/partition")) - 1, blocks = CULng(Val(Read(p & "/size")))
                            ' Type, Bootable and PrimaryPartition are always "" here, while WMI
                            ' gives a type text and Boolean values.
                            list.Add(Obj("DeviceID", $"Disk #{disk}, Partition #{number}", "Name", $"Disk #{disk}, Partition #{number}", "DiskIndex", disk,
                                         "Index", number, "Size", blocks * 512UL, "NumberOfBlocks", blocks, "BlockSize", 512, "Type", "", "Bootable", "", "PrimaryPartition", ""))
                        Next
                        disk += 1
                    Next
                Case "WIN32_LOGICALDISK"
                    For Each d In IO.DriveInfo.GetDrives().Where(Function(x) x.IsReady)
                        ' DeviceID is the mount point that .NET reports for the drive, not a drive
                        ' letter as in WMI.
                        list.Add(Obj("DeviceID", d.Name, "Size", CULng(d.TotalSize), "FreeSpace", CULng(d.TotalFreeSpace), "FileSystem", d.DriveFormat, "VolumeName", d.VolumeLabel))
                    Next
                Case "WIN32_PHYSICALMEMORY"
                    For Each raw In DmiRaw(17).Where(Function(r) r(1) > &H18)
                        ' Size: 0 = empty slot, FFFF = unknown, 7FFF = see the extended size (MB); bit 15 set = KB.
                        Dim word As Integer = BitConverter.ToUInt16(raw, &HC)
                        If word = 0 OrElse word = &HFFFF Then Continue For
                        Dim size As ULong = If(word = &H7FFF AndAlso raw(1) > &H1F, (BitConverter.ToUInt32(raw, &H1C) And &H7FFFFFFFUI) * 1048576UL,
                                               If((word And &H8000) <> 0, CULng(word And &H7FFF) * 1024UL, CULng(word) * 1048576UL))
                        Dim s = Strings(raw)
                        ' Speed is a UInt16 and SMBIOSMemoryType a Byte here, while WMI types both
                        ' as UInt32.
                        list.Add(Obj("Capacity", size, "Speed", BitConverter.ToUInt16(raw, &H15), "SMBIOSMemoryType", raw(&H12),
                                     "DeviceLocator", Str(s, raw(&H10)), "Manufacturer", Str(s, raw(&H17)), "SerialNumber", Str(s, raw(&H18))))
                    Next
                Case "WIN32_VIDEOCONTROLLER"
                    For Each dev In IO.Directory.GetDirectories("/sys/bus/pci/devices").Where(Function(d) Read(d & "/class").StartsWith("0x03"))
                        Dim ven = Read(dev & "/vendor").Substring(2).ToUpperInvariant(), id = Read(dev & "/device").Substring(2).ToUpperInvariant()
                        Dim names = PciNames(ven, id), driver = IO.Path.GetFileName(Realpath(dev & "/driver"))
                        Dim vram = Read(dev & "/mem_info_vram_total")
                        ' AdapterRAM is the sysfs text, or "" where the driver offers no such
                        ' file, not a UInt32 as in WMI. VideoMemoryType is always "".
                        list.Add(Obj("Name", If(names(1) <> "", names(1), $"{driver} [{ven}:{id}]".Trim()), "AdapterCompatibility", names(0),
                                     "PNPDeviceID", $"PCI\VEN_{ven}&DEV_{id}\{IO.Path.GetFileName(dev)}", "AdapterRAM", vram, "VideoMemoryType", "", "DriverName", driver))
                    Next
                Case "WIN32_PNPENTITY"
                    ' Serial ports as the program lists them; ttyS<n> is COM<n+1> by the PC convention.
                    For Each port In IO.Ports.SerialPort.GetPortNames().Distinct().OrderBy(Function(p) p)
                        Dim name = IO.Path.GetFileName(port), target = Realpath(port)
                        Dim sys = "/sys/class/tty/" & IO.Path.GetFileName(target)
                        Dim present = target.StartsWith("/dev/pts/") OrElse (IO.Directory.Exists(sys & "/device") AndAlso Read(sys & "/type") <> "0")
                        Dim usb = Realpath(sys & "/device")
                        Dim up = usb
                        While up.Contains("/usb") AndAlso Not IO.File.Exists(up & "/manufacturer")
                            up = IO.Path.GetDirectoryName(up)
                        End While
                        Dim maker = If(up.Contains("/usb"), Read(up & "/manufacturer"), "")
                        Dim desc = If(target.StartsWith("/dev/pts/"), "Pseudo-terminal link " & target, If(usb.Contains("/usb"), "USB Serial Device", "Communications Port"))
                        Dim com = If(name.StartsWith("ttyS"), "COM" & (CInt(Val(name.Substring(4))) + 1), port)
                        list.Add(Obj("Caption", $"{desc} ({com})", "Name", $"{desc} ({com})", "DeviceID", port, "PNPDeviceID", If(usb <> "", usb, target), "Manufacturer", maker,
                                     "PNPClass", "Ports", "ConfigManagerErrorCode", If(present, 0, 24)))
                    Next
                Case "MSACPI_THERMALZONETEMPERATURE"
                    For Each zone In If(IO.Directory.Exists("/sys/class/thermal"), IO.Directory.GetDirectories("/sys/class/thermal", "thermal_zone*"), New String() {})
                        list.Add(Obj("InstanceName", Read(zone & "/type"), "CurrentTemperature", CInt(Val(Read(zone & "/temp")) / 100) + 2732))
                    Next
                Case Else
                    Throw New Management.ManagementException("Invalid class")
            End Select
            Return list
        End Function

        Private Function CpuInfo() As List(Of Dictionary(Of String, String))
            Dim blocks As New List(Of Dictionary(Of String, String)) From {New Dictionary(Of String, String)}
            For Each line In IO.File.ReadAllLines("/proc/cpuinfo")
                Dim colon = line.IndexOf(":"c)
                If colon < 0 Then
                    If blocks.Last().Count > 0 Then blocks.Add(New Dictionary(Of String, String))
                Else
                    blocks.Last()(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                End If
            Next
            Return blocks.Where(Function(b) b.ContainsKey("processor")).ToList()
        End Function

        Private Function Field(d As Dictionary(Of String, String), key As String) As String
            Return If(d.ContainsKey(key), d(key), "")
        End Function

        ''' <summary>Windows' ProcessorId: EDX and EAX of CPUID leaf 1, read from the cpuid driver (leaf n at byte 16 n).</summary>
        Private Function CpuId(n As String) As String
            Dim path = "/dev/cpu/" & n & "/cpuid", b(31) As Byte
            If Not IO.File.Exists(path) Then Return ""
            Using f = IO.File.OpenRead(path)
                If f.Read(b, 0, 32) < 32 Then Return ""
            End Using
            Return BitConverter.ToUInt32(b, 28).ToString("X8") & BitConverter.ToUInt32(b, 16).ToString("X8")
        End Function

        Private Function CacheKB(n As String, level As String) As String
            Dim dir = $"/sys/devices/system/cpu/cpu{n}/cache"
            If Not IO.Directory.Exists(dir) Then Return ""
            Return IO.Directory.GetDirectories(dir, "index*").Where(Function(i) Read(i & "/level") = level AndAlso Read(i & "/type") <> "Instruction").Select(Function(i) CStr(Val(Read(i & "/size")))).DefaultIfEmpty("").First()
        End Function

        ''' <summary>Whole disks: block devices backed by a device (not loop, ram or zram).</summary>
        Private Function Disks() As String()
            Return IO.Directory.GetDirectories("/sys/block").Where(Function(d) IO.Directory.Exists(d & "/device") AndAlso Not IO.Path.GetFileName(d).StartsWith("zram")).Select(Function(d) IO.Path.GetFileName(d)).OrderBy(Function(d) d).ToArray()
        End Function

        Private Function Partitions(disk As String) As String()
            Return IO.Directory.GetDirectories("/sys/block/" & disk).Where(Function(p) IO.File.Exists(p & "/partition")).OrderBy(Function(p) CInt(Read(p & "/partition"))).ToArray()
        End Function

        Private Declare Ansi Function realpath Lib "libc" (path As String, resolved As IntPtr) As IntPtr
        Private Declare Sub free Lib "libc" (p As IntPtr)

        ''' <summary>The path with every symbolic link resolved, or "" if it does not exist.</summary>
        Private Function Realpath(path As String) As String
            Dim p = realpath(path, IntPtr.Zero)
            If p = IntPtr.Zero Then Return ""
            Realpath = Runtime.InteropServices.Marshal.PtrToStringAnsi(p)
            free(p)
        End Function

        ''' <summary>The raw SMBIOS structures of one type (formatted area then strings), from /sys/firmware/dmi/entries.</summary>
        Private Function DmiRaw(type As Integer) As List(Of Byte())
            Dim dir = "/sys/firmware/dmi/entries"
            If Not IO.Directory.Exists(dir) Then Return New List(Of Byte())
            Return IO.Directory.GetDirectories(dir, type & "-*").Select(Function(d) IO.File.ReadAllBytes(d & "/raw")).ToList()
        End Function

        Private Function DmiStrings(type As Integer, offset As Integer) As IEnumerable(Of String)
            Return DmiRaw(type).Where(Function(r) r.Length > offset).Select(Function(r) Str(Strings(r), r(offset)))
        End Function

        Private Function Strings(raw As Byte()) As String()
            Return Text.Encoding.ASCII.GetString(raw, raw(1), raw.Length - raw(1)).Split(ChrW(0))
        End Function

        Private Function Str(strings As String(), index As Byte) As String
            Return If(index > 0 AndAlso index <= strings.Length, strings(index - 1).Trim(), "")
        End Function

        ''' <summary>Vendor and device names from the PCI ID list (hwdata / pciutils) where it is installed.</summary>
        Private Function PciNames(ven As String, dev As String) As String()
            Dim names = {"", ""}
            Dim file = {"/usr/share/misc/pci.ids", "/usr/share/hwdata/pci.ids"}.FirstOrDefault(Function(f) IO.File.Exists(f))
            If file Is Nothing Then Return names
            For Each line In IO.File.ReadLines(file)
                If names(0) = "" AndAlso line.StartsWith(ven.ToLowerInvariant() & "  ") Then
                    names(0) = line.Substring(6)
                ElseIf names(0) <> "" AndAlso line.StartsWith(vbTab & dev.ToLowerInvariant() & "  ") Then
                    names(1) = line.Substring(7)
                    Exit For
                ElseIf names(0) <> "" AndAlso line.Length > 0 AndAlso Char.IsLetterOrDigit(line(0)) Then
                    Exit For
                End If
            Next
            Return names
        End Function
    End Module
End Namespace
