' Gathers hardware and software details about the local machine, mostly through WMI queries from
' System.Management, and shows them in text boxes and three DataGridViews. Each
' Initial_*_DataGridView routine sizes and titles its grid and must run before anything writes
' into that grid. Get_Office_ver appends rows to DGV_Computer_information by advancing the shared
' position field, so the row count set at initialisation limits how many rows it can add. Several
' query functions both return a string and overwrite TextBox1, so whichever runs last decides what
' TextBox1 shows. The battery and COM-port buttons pair a MouseDown handler that blanks their
' output with a Click handler that refills it, since MouseDown fires before Click.
Imports System.Management
Partial Public Class Form_09_PCinformation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every Win32_Processor instance and keeps the last ProcessorId it sees, so on a machine
    ''' reporting two processors the second one's ID is both written to TextBox1 and returned. With
    ''' no instances the result is an empty string. There is no Try here, so a WMI failure goes to
    ''' the caller.
    ''' </summary>
    Private Function Get_CPU_id() As String
        ' 建立一個 ManagementObjectSearcher 物件
        Dim myManagementObjectSearcher As ManagementObjectSearcher = New ManagementObjectSearcher("SELECT * FROM Win32_Processor")

        ' 宣告一個字串變數來存放 CPU ID
        Dim processorId As String = ""

        ' 獲取處理器資訊
        For Each processorInfo As ManagementObject In myManagementObjectSearcher.Get()
            ' 將 CPU ID 值指定給字串變數
            processorId = processorInfo("ProcessorId").ToString()
        Next
        ' 顯示 CPU ID
        TextBox1.Text = String.Format("CPU ID：{0}", processorId)
        Return (processorId)
    End Function
    ''' <summary>
    ''' TextBox1 is rewritten on every pass of the loop, so after it both the text box and the
    ''' return value hold the last processor's Name; an exception only puts the error text into
    ''' TextBox1.
    ''' </summary>
    Private Function Get_CPU_model() As String
        Try
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            Dim cpu As String = ""

            For Each obj As ManagementObject In searcher.Get()
                cpu = obj("Name").ToString()
                TextBox1.Text = cpu
            Next

            Return (cpu)
        Catch ex As Exception
            TextBox1.Text = "Error retrieving CPU information."
        End Try
    End Function
    ''' <summary>
    ''' Blanks the MAC and general output boxes plus all five battery fields; unlike the handlers
    ''' further down, it carries no Handles clause.
    ''' </summary>
    Private Sub Btn_GetMac_MouseDown(sender As Object, e As MouseEventArgs)
        Txt_ShowMac.Text = ""
        Txt_Show.Text = ""

        tbxBatteryChargeStatus.Text = ""
        tbxBatteryFullLifetime.Text = ""
        tbxBatteryLifePercent.Text = ""
        tbxBatteryLifeRemaining.Text = ""
        tbxPowerLineStatus.Text = ""
    End Sub
    ''' <summary>
    ''' Looks up the Excel.Application and Word.Application ProgIDs, starts each through late
    ''' binding to read its Version property, and then appends one row per application to
    ''' DGV_Computer_information. GetTypeFromProgID returns Nothing when the ProgID is not
    ''' registered, which leaves the version empty and selects the not-installed row. The two
    ''' lookups sit in separate Try blocks, so a failure on the first still lets the second be
    ''' checked; after a failure the message box is shown and the not-installed row is still
    ''' written.
    ''' </summary>
    Private Sub Get_Office_ver()
        Dim excelVersion As String = ""

        Try
            ' 創建 Excel.Application 物件
            Dim excelType As Type = Type.GetTypeFromProgID("Excel.Application")
            If excelType IsNot Nothing Then
                ' Version is resolved at run time on the Object, and Quit is called right after it
                ' so the instance started only for this check is shut down again.
                Dim excelApp As Object = Activator.CreateInstance(excelType)
                ' 獲取 Excel 版本信息
                excelVersion = excelApp.Version

                ' 釋放資源
                excelApp.Quit()
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Dim wordVersion As String = ""

        Try
            ' 創建 Word.Application 物件
            Dim wordType As Type = Type.GetTypeFromProgID("Word.Application")
            If wordType IsNot Nothing Then
                Dim wordApp As Object = Activator.CreateInstance(wordType)
                ' 獲取 Word 版本信息
                wordVersion = wordApp.Version

                ' 釋放資源
                wordApp.Quit()
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Each result takes the next grid row because position is incremented before writing: if
        ' it was 3 on entry, Excel lands in row 4 and Word in row 5. Column 1 holds the label and
        ' column 2 the value. The index must stay below the RowCount of 10 set in
        ' Initial_Computer_information_DataGridView, and this part is outside any Try.
        If excelVersion <> "" Then
            Txt_Show.Text &= String.Format(vbCrLf & "Excel Version: {0}", excelVersion)
            position += 1
            DGV_Computer_information(1, position).Value = "Excel  Version"
            DGV_Computer_information(2, position).Value = excelVersion
        Else
            ' Excel 未安裝
            Txt_Show.Text &= String.Format(vbCrLf & "Excel is not installed on this computer.")
            position += 1
            DGV_Computer_information(1, position).Value = "Excel  Version"
            DGV_Computer_information(2, position).Value = "Excel is not installed on this computer"
        End If

        If wordVersion <> "" Then
            Txt_Show.Text &= String.Format(vbCrLf & "Word Version: {0}", wordVersion)
            position += 1
            DGV_Computer_information(1, position).Value = "Word  Version"
            DGV_Computer_information(2, position).Value = wordVersion
        Else
            ' Word 未安裝
            Txt_Show.Text &= String.Format(vbCrLf & "Word is not installed on this computer.")
            position += 1
            DGV_Computer_information(1, position).Value = "Word  Version"
            DGV_Computer_information(2, position).Value = "Word is not installed on this computer."
        End If
    End Sub
    ''' <summary>
    ''' Stores the first processor's ID, prefixed with "CPU ID : ", in the CpuId field instead of
    ''' returning it; the Return inside the loop leaves at the first instance, so any later
    ''' processors are ignored.
    ''' </summary>
    Private Sub Get_CpuId()
        Try
            Dim wmisearcher As New Management.ManagementObjectSearcher("Select * From Win32_Processor")
            Dim wmi As Management.ManagementObject
            Dim wmis As Management.ManagementObjectCollection
            wmis = wmisearcher.Get()
            For Each wmi In wmis
                ' The & operator turns a null ProcessorID into an empty string rather than
                ' failing, so CpuId then holds just the prefix.
                CpuId = "CPU ID : " & wmi.Item("ProcessorID")
                Return
            Next
            wmisearcher.Dispose()
            wmi.Dispose()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a fixed, read-only reference table that takes nothing from the machine: row 0 carries
    ''' the column titles and rows 1 to 11 one release each, with column 0 left blank. The rows
    ''' written here run from 0 to 11, inside the RowCount of 13 set first.
    ''' </summary>
    Private Sub Initial_OfficeVer_DataGridView()
        Try
            DGV_officeVer.Rows.Clear()
            ' Copying is switched off for this table, unlike DGV_Computer_information.
            DGV_officeVer.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_officeVer.RowCount = 13
            DGV_officeVer.ColumnCount = 6
            DGV_officeVer.RowHeadersWidth = 40
            DGV_officeVer.Enabled = True
            DGV_officeVer.ReadOnly = True
            DGV_officeVer.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_officeVer.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_officeVer.TopLeftHeaderCell.Value = ""
            DGV_officeVer.Rows(0).HeaderCell.Value = ""
            DGV_officeVer.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 also freezes every column to its left, so columns 0 and 1 stay in
            ' place on horizontal scroll; freezing row 0 keeps the title row visible on vertical
            ' scroll.
            DGV_officeVer.Columns(1).Frozen = True
            DGV_officeVer.Rows(0).Frozen = True         '設定列不可排序
            Dim x As Integer = 0
            ' The bound of 5 matches ColumnCount 6, so every column gets NotSortable.
            While x <= 5                              '設定欄不可排序
                DGV_officeVer.Columns(x).SortMode = DataGridViewColumnSortMode.NotSortable
                x += 1
            End While
            ' x is reused as the row index from here on and advances once per release.
            x = 0
            DGV_officeVer.Item(1, x).Value = " Office版本（版號）"
            DGV_officeVer.Item(2, x).Value = " Windows作業系統版本最舊需求 "
            DGV_officeVer.Item(3, x).Value = " 主流支援結束日期 "
            DGV_officeVer.Item(4, x).Value = " 延伸支援結束日期 "
            DGV_officeVer.Item(5, x).Value = " 支援狀態 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 97（8）"
            DGV_officeVer.Item(2, x).Value = " Windows NT 3.51（SP5）/95 "
            DGV_officeVer.Item(3, x).Value = " 2001年8月31日 "
            DGV_officeVer.Item(4, x).Value = " 2002年2月28日 "
            DGV_officeVer.Item(5, x).Value = " 已停止支援 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2000（9）"
            DGV_officeVer.Item(2, x).Value = " Windows 95/Windows NT 4.0（SP3） "
            DGV_officeVer.Item(3, x).Value = " 2004年6月30日 "
            DGV_officeVer.Item(4, x).Value = " 2009年7月14日"
            DGV_officeVer.Item(5, x).Value = " 已停止支援 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " XP（10）"
            DGV_officeVer.Item(2, x).Value = " Windows NT 4.0（SP6）/98  "
            DGV_officeVer.Item(3, x).Value = " 2006年7月11日 "
            DGV_officeVer.Item(4, x).Value = " 2011年7月12日 "
            DGV_officeVer.Item(5, x).Value = " 已停止支援 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2003（11）"
            DGV_officeVer.Item(2, x).Value = " Windows 2000（SP3起） "
            DGV_officeVer.Item(3, x).Value = " 2009年4月14日 "
            DGV_officeVer.Item(4, x).Value = " 2014年4月8日 "
            DGV_officeVer.Item(5, x).Value = " 已停止支援 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2007（12）"
            DGV_officeVer.Item(2, x).Value = " Windows XP（SP2起）/Server 2003（SP1起）  "
            DGV_officeVer.Item(3, x).Value = " 2012年4月10日 "
            DGV_officeVer.Item(4, x).Value = " 2017年10月10日 "
            DGV_officeVer.Item(5, x).Value = " 已停止支援 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2010（14）"
            DGV_officeVer.Item(2, x).Value = " Windows XP（SP3）/Server 2003（SP2）/Vista（SP1起）  "
            DGV_officeVer.Item(3, x).Value = " 2015年10月13日 "
            DGV_officeVer.Item(4, x).Value = " 2020年10月13日 "
            DGV_officeVer.Item(5, x).Value = " 已停止支援 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2013（15）"
            DGV_officeVer.Item(2, x).Value = " Windows 7/Server 2008 R2 "
            DGV_officeVer.Item(3, x).Value = " 2018年4月10日 "
            DGV_officeVer.Item(4, x).Value = " 2023年4月11日 "
            DGV_officeVer.Item(5, x).Value = " 已停止支援 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2016（16）"
            DGV_officeVer.Item(2, x).Value = " Windows 7/Server 2008 R2（皆需SP1）"
            DGV_officeVer.Item(3, x).Value = " 2020年10月13日 "
            DGV_officeVer.Item(4, x).Value = " 2025年10月14日 "
            DGV_officeVer.Item(5, x).Value = " 延伸支援持續中 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2019（16）"
            DGV_officeVer.Item(2, x).Value = " Windows 10/Server 2019 "
            DGV_officeVer.Item(3, x).Value = " 2023年10月10日[8]" & vbTab & " "
            DGV_officeVer.Item(4, x).Value = " 2025年10月14日[8]"
            DGV_officeVer.Item(5, x).Value = " 主流、延伸支援持續中  "

            x += 1
            DGV_officeVer.Item(1, x).Value = " 2021（16）"
            DGV_officeVer.Item(2, x).Value = " Windows 10/Server 2019 "
            DGV_officeVer.Item(3, x).Value = " 2026年10月13日[9] "
            DGV_officeVer.Item(4, x).Value = "  "
            DGV_officeVer.Item(5, x).Value = " 主流、延伸支援持續中 "

            x += 1
            DGV_officeVer.Item(1, x).Value = " Microsoft 365"
            DGV_officeVer.Item(2, x).Value = "  "
            DGV_officeVer.Item(3, x).Value = "  "
            DGV_officeVer.Item(4, x).Value = "  "
            DGV_officeVer.Item(5, x).Value = " 主流、延伸支援持續中 "

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Resets DGV_Computer_information to 10 empty rows of 3 columns with the same frozen,
    ''' read-only layout as the other grids; the rows are filled later through position.
    ''' </summary>
    Private Sub Initial_Computer_information_DataGridView()
        Try

            DGV_Computer_information.Rows.Clear()
            ' Only the last of the four ClipboardCopyMode assignments takes effect, so copying
            ' ends up enabled with header text added automatically.
            DGV_Computer_information.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

            ' 啟用複製功能
            DGV_Computer_information.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText

            ' 啟用或禁用剪貼板內容的選擇
            DGV_Computer_information.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText

            ' 啟用或禁用剪貼板內容的複製時包含標頭 (自動添加標頭)
            DGV_Computer_information.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText

            DGV_Computer_information.RowCount = 10
            DGV_Computer_information.ColumnCount = 3
            DGV_Computer_information.RowHeadersWidth = 30
            DGV_Computer_information.Enabled = True
            DGV_Computer_information.ReadOnly = True
            DGV_Computer_information.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_Computer_information.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_Computer_information.TopLeftHeaderCell.Value = " "
            DGV_Computer_information.Rows(0).HeaderCell.Value = " "
            DGV_Computer_information.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            DGV_Computer_information.Columns(1).Frozen = True
            DGV_Computer_information.Rows(0).Frozen = True         '設定列不可排序
            Dim x As Integer = 0
            ' The bound of 2 matches ColumnCount 3, covering every column.
            While x <= 2                              '設定欄不可排序
                DGV_Computer_information.Columns(x).SortMode = DataGridViewColumnSortMode.NotSortable
                x += 1
            End While

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads SystemInformation.PowerStatus once, writes the raw values into five text boxes, and
    ''' then reformats two of them in place. The percentage is read back from its own text box: a
    ''' reading of 0.5 is written, parsed with Val and multiplied by 100 to show "50 %". Full
    ''' lifetime stays in raw seconds.
    ''' </summary>
    Private Sub UpdateInfo_Battery()
        Dim h As Integer
        Dim m As Integer
        Try

            Dim Battery As System.Windows.Forms.PowerStatus = _
            System.Windows.Forms.SystemInformation.PowerStatus
            '     目前充電狀態。
            tbxBatteryChargeStatus.Text = Battery.BatteryChargeStatus.ToString
            '     以秒為單位指定電池充滿電可以使用多長。
            tbxBatteryFullLifetime.Text = Battery.BatteryFullLifetime
            '     將電力百分比指定為 0 到 1 之間。
            tbxBatteryLifePercent.Text = Battery.BatteryLifePercent
            '     將剩餘電力以秒為單位指定。
            tbxBatteryLifeRemaining.Text = Battery.BatteryLifeRemaining
            '     取得電源狀態。
            tbxPowerLineStatus.Text = Battery.PowerLineStatus.ToString


            '換算成百分比
            tbxBatteryLifePercent.Text = (Val(tbxBatteryLifePercent.Text) * 100).ToString &
                " %"
            '換算為剩餘時間
            If Battery.BatteryLifeRemaining = -1 Then
                ' -1 marks an unknown remaining time, so it is shown as Unknown instead of being
                ' converted.
                tbxBatteryLifeRemaining.Text = "Unknown"
            Else
                ' Integer division splits the seconds: 5000 seconds gives h = 5000 \ 3600 = 1 and
                ' m = (5000 Mod 3600) \ 60 = 1400 \ 60 = 23, shown as "1h 23m"; leftover seconds
                ' are dropped.
                h = Val(tbxBatteryLifeRemaining.Text) \ 3600
                m = (Val(tbxBatteryLifeRemaining.Text) Mod 3600) \ 60
                tbxBatteryLifeRemaining.Text = h & "h " & m & "m"
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a read-only help table for the five PowerStatus fields, in the same order as the text
    ''' boxes filled by UpdateInfo_Battery. Row 0 holds the titles and rows 1 to 5 one field each;
    ''' row 6 and columns 0, 3 and 4 stay empty.
    ''' </summary>
    Private Sub Initial_battery_DataGridView()
        Try
            DGV_battery.Rows.Clear()
            DGV_battery.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_battery.RowCount = 7
            DGV_battery.ColumnCount = 5
            DGV_battery.RowHeadersWidth = 40
            DGV_battery.Enabled = True
            DGV_battery.ReadOnly = True
            DGV_battery.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_battery.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_battery.TopLeftHeaderCell.Value = ""
            DGV_battery.Rows(0).HeaderCell.Value = ""
            DGV_battery.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            DGV_battery.Columns(1).Frozen = True
            DGV_battery.Rows(0).Frozen = True         '設定列不可排序
            Dim x As Integer = 0
            ' The loop stops at 3, so columns 0 to 3 become NotSortable and column 4 keeps its
            ' default sort mode.
            While x <= 3                              '設定欄不可排序
                DGV_battery.Columns(x).SortMode = DataGridViewColumnSortMode.NotSortable
                x += 1
            End While
            x = 0
            DGV_battery.Item(1, x).Value = " 功能"
            DGV_battery.Item(2, x).Value = " 說明 "

            x += 1
            DGV_battery.Item(1, x).Value = " ChargeStatus"
            DGV_battery.Item(2, x).Value = " 表示目前充電狀態。回傳值為BatteryChargeStatus型態的列舉值，其值可為High(高電量)、Low(低電量)、Critical(極低電量)、Charging(充電中)、NoSystemBattery(沒電池)、與Unknown(狀態不詳)。 "

            x += 1
            DGV_battery.Item(1, x).Value = " FullLifetime"
            DGV_battery.Item(2, x).Value = " 表示充滿電力可使用多久時間(-1為不詳)。"

            x += 1
            DGV_battery.Item(1, x).Value = " BatteryLifePercent"
            DGV_battery.Item(2, x).Value = " 表示電力剩餘多少百分比(255為不詳)。 "

            x += 1
            DGV_battery.Item(1, x).Value = " LifeRemaining "
            DGV_battery.Item(2, x).Value = " 表示剩餘電力可使用多久時間(-1為不詳)。   "

            x += 1
            DGV_battery.Item(1, x).Value = " LineStatus "
            DGV_battery.Item(2, x).Value = " 表示電源狀態。回傳值為PowerLineStatus型態的列舉值，其值可為Online(充電狀態)、Offline(電池模式)、與Unknow(狀態不詳)。  "

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Click fires after MouseDown, so by the time this runs the boxes have already been blanked by
    ''' the handler below.
    ''' </summary>
    Private Sub Btn_Battery_update_Click(sender As Object, e As EventArgs) Handles Btn_Battery_update.Click
        UpdateInfo_Battery()
    End Sub

    ''' <summary>
    ''' Blanking on press means a read that throws part-way leaves the remaining boxes empty rather
    ''' than showing values from the previous read.
    ''' </summary>
    Private Sub Btn_Battery_update_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Battery_update.MouseDown
        tbxBatteryChargeStatus.Text = ""
        tbxBatteryFullLifetime.Text = ""
        tbxBatteryLifePercent.Text = ""
        tbxBatteryLifeRemaining.Text = ""
        tbxPowerLineStatus.Text = ""
    End Sub
    ''' <summary>
    ''' Returns the Name of the first Win32_VideoController only, leaving at once through Exit For.
    ''' With no adapters the result is empty, and on an exception it is the error text plus the
    ''' exception message, so callers get a string either way.
    ''' </summary>
    Private Function cpu_VideoController() As String
        Dim query As String = "SELECT * FROM Win32_VideoController"
        ' Constructing the searcher does not run the query; Get inside the Try does, so query
        ' failures are caught there.
        Dim searcher As New ManagementObjectSearcher(query)
        Dim graphicsCardName As String = ""

        Try
            For Each [Object] As ManagementObject In searcher.Get()
                graphicsCardName = [Object]("Name").ToString()
                Exit For
            Next
        Catch ex As Exception
            graphicsCardName = "無法取得顯示卡資訊: " & ex.Message
        End Try
        Return (graphicsCardName)
    End Function
    Private Function cpu_fan_rpm() As Integer
        ' 請注意，取得風扇速度的方法可能因硬件和操作系統而異
        Dim fanSpeed As Integer
        Return (fanSpeed)
    End Function
    ''' <summary>
    ''' Lists serial ports found through WMI in Txt_ComPort_Information, one block per port ending
    ''' in a dashed line and a blank line.
    ''' </summary>
    Private Sub Btn_Com_info_Click(sender As Object, e As EventArgs) Handles Btn_Com_info.Click
        ' 清除先前的訊息
        Txt_ComPort_Information.Clear()
        ' 添加標題
        Txt_ComPort_Information.AppendText("ComPort_Information" + vbCrLf + vbCrLf)

        ' 建立 ManagementObjectSearcher 物件並指定查詢
        Dim query As String = "SELECT * FROM Win32_PnPEntity WHERE ConfigManagerErrorCode = 0 AND PNPClass = 'Ports'"
        ' The WQL filter keeps devices in the Ports class whose ConfigManagerErrorCode is 0,
        ' meaning no configuration error is reported; the Caption test below then drops entries
        ' without a "(COM" marker.
        Dim searcher As New ManagementObjectSearcher(query)

        Try
            ' 執行查詢並取得結果
            For Each obj As ManagementObject In searcher.Get()
                ' 只顯示顯示COM通訊埠
                Dim caption As String = obj("Caption").ToString()
                ' Any exception, such as a null Name, Manufacturer or PNPDeviceID making ToString
                ' fail, ends the loop: the ports already listed stay in the box and the error line
                ' is appended after them.
                If caption.Contains("(COM") Then
                    ' 顯示COM Port 號碼
                    Txt_ComPort_Information.AppendText("COM Port: " + GetComPortNumber(caption) + vbCrLf)
                    ' 顯示其他資訊
                    Txt_ComPort_Information.AppendText("Caption:       " + caption + vbCrLf)
                    Txt_ComPort_Information.AppendText("Name:          " + obj("Name").ToString() + vbCrLf)
                    Txt_ComPort_Information.AppendText("Manufacturer:  " + obj("Manufacturer").ToString() + vbCrLf)
                    Txt_ComPort_Information.AppendText("PNP Device ID: " + obj("PNPDeviceID").ToString() + vbCrLf)
                    Txt_ComPort_Information.AppendText("-----------------------------------------------" + vbCrLf)
                    Txt_ComPort_Information.AppendText("                                        " + vbCrLf)
                End If
            Next
        Catch ex As Exception
            Txt_ComPort_Information.AppendText("無法取得 RS-232 COM Port 完整資訊: " + ex.Message + vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the box on press; the Click handler clears it again before writing.
    ''' </summary>
    Private Sub Btn_Com_info_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Com_info.MouseDown
        Txt_ComPort_Information.Clear()
    End Sub

    ''' <summary>
    ''' Returns the text between "(COM" and the next ")": for "USB Serial Port (COM3)" the marker
    ''' starts at 16, so startIndex is 20 and endIndex is 21, giving "3"; "(COM12)" gives "12".
    ''' Callers must first check that "(COM" is present. If no ")" follows, endIndex is -1 and
    ''' Substring throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Function GetComPortNumber(ByVal caption As String) As String
        ' 從顯示資訊中提取 COM Port 號碼
        Dim startIndex As Integer = caption.IndexOf("(COM") + 4
        Dim endIndex As Integer = caption.IndexOf(")", startIndex)
        Return caption.Substring(startIndex, endIndex - startIndex)
    End Function

    ''' <summary>
    ''' Divides the C: logical disk's Size in bytes by 1073741824 and formats the result with two
    ''' decimals, so 1610612736 bytes shows as 1.50; the text goes to TextBox1 and is returned. With
    ''' no C: instance the loop never runs and the result is empty. A null Size converts to 0 and
    ''' reads 0.00.
    ''' </summary>
    Private Function HardDisktotalSize_c() As String
        Dim cap As String = ""
        Try
            ' 替換成欲查詢劃分的磁碟名稱
            Dim wmiSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_LogicalDisk WHERE DeviceID = 'C:'")

            ' 執行查詢
            For Each logicalDisk As ManagementObject In wmiSearcher.Get()
                Dim diskSizeGB As Double = Convert.ToInt64(logicalDisk("Size")) / 1073741824.0
                ' 1 GB = 1,073,741,824 bytes
                TextBox1.Text = String.Format("Disk Space in C: is approximately {0:F2} GB", diskSizeGB)
                cap = String.Format("Disk Space in C: is approximately {0:F2} GB", diskSizeGB)
            Next
        Catch ex As Exception
            TextBox1.Text = "Error retrieving disk space information."
            cap = "Error retrieving disk space information."
        End Try
        Return (cap)
    End Function

    ''' <summary>
    ''' Same steps as HardDisktotalSize_c for D:; without a D: logical disk it returns an empty
    ''' string and leaves TextBox1 unchanged.
    ''' </summary>
    Private Function HardDisktotalSize_d() As String
        Dim cap As String = ""
        Try
            ' 替換成欲查詢劃分的磁碟名稱
            Dim wmiSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_LogicalDisk WHERE DeviceID = 'D:'")

            ' 執行查詢
            For Each logicalDisk As ManagementObject In wmiSearcher.Get()
                Dim diskSizeGB As Double = Convert.ToInt64(logicalDisk("Size")) / 1073741824.0
                ' 1 GB = 1,073,741,824 bytes
                TextBox1.Text = String.Format("Disk Space in D: is approximately {0:F2} GB", diskSizeGB)
                cap = String.Format("Disk Space in D: is approximately {0:F2} GB", diskSizeGB)
            Next
        Catch ex As Exception
            TextBox1.Text = "Error retrieving disk space information."
            cap = "Error retrieving disk space information."
        End Try
        Return (cap)
    End Function
    ''' <summary>
    ''' Reports one physical disk's Model and InterfaceType, but both TextBox1 and the result are
    ''' overwritten on each pass, so with several disks only the last one enumerated is reported.
    ''' The string ends with a newline. TextBox1 is cleared first and stays empty when no disk is
    ''' found.
    ''' </summary>
    Private Function Retrieving_disk_partition_information() As String
        ' 使用 WMI 查詢硬碟資訊
        Dim cap As String = ""
        Me.TextBox1.Text = ""
        Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
        '此查詢返回一個包含硬碟相關信息的 WMI 物件，可以循環遍歷每個硬碟的信息。

        Try
            ' 執行查詢並遍歷結果
            For Each drive As ManagementObject In searcher.Get()
                ' Win32_DiskDrive 包含顯示硬碟的信息
                Dim driveModel As String = drive("Model").ToString()

                ' 獲取硬碟類型
                Dim driveType As String = drive("InterfaceType").ToString()

                ' 顯示硬碟信息
                Me.TextBox1.Text = $"Drive Model: {driveModel}, Type: {driveType}{Environment.NewLine}"
                cap = $"Drive Model: {driveModel}, Type: {driveType}{Environment.NewLine}"
            Next
        Catch ex As Exception
            ' 處理異常
            Me.TextBox1.Text = "Error retrieving disk partition information."

            cap = "Error retrieving disk partition information."
        End Try
        Return (cap)
    End Function

    ''' <summary>
    ''' Counts partitions across all physical disks: for each Win32_DiskDrive it runs an ASSOCIATORS
    ''' OF query through Win32_DiskDriveToDiskPartition and adds the count, so disks with 3 and 2
    ''' partitions give 5. Any failure replaces the whole result with the error text.
    ''' </summary>
    Private Function Partition_count() As String
        '實體磁碟本身劃分的磁區數量。物理分區（Physical Partitions）
        ' 顯示磁碟中分區數量
        Me.TextBox1.Text = ""
        Dim cap As String
        Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
        Try
            ' In the interpolated query below, {{ and }} produce literal braces around the object
            ' path, while the DeviceID of the current drive is substituted inside them.
            Dim totalPartitions As Integer = 0
            ' 執行查詢並遍歷結果
            For Each drive As ManagementObject In searcher.Get()
                ' Win32_DiskDrive 包含硬碟的信息
                Dim modelName As String = drive("Model").ToString()

                ' 獲取硬碟類型
                Dim driveType As String = drive("InterfaceType").ToString()

                ' 顯示硬碟及其分區數量
                Dim partitionSearcher As New ManagementObjectSearcher($"ASSOCIATORS OF {{Win32_DiskDrive.DeviceID='{drive("DeviceID")}'}} WHERE AssocClass=Win32_DiskDriveToDiskPartition")
                '顯示所選磁碟總共有幾個分割區。
                '使用 WMI 的關聯查詢 (ASSOCIATORS OF) 語句建立了一個新的 ManagementObjectSearcher 物件，
                '以查詢所選磁碟的所有相關聯分區資訊。
                totalPartitions += partitionSearcher.Get().Count
            Next
            ' 顯示總的分區數量
            Me.TextBox1.Text = $"Total number of partitions: {totalPartitions}"
            cap = $"Total number of partitions: {totalPartitions}"
        Catch ex As Exception
            ' 處理異常
            Me.TextBox1.Text = "Error retrieving disk partition information."
            cap = "Error retrieving disk partition information."
        End Try
        Return (cap)
    End Function
    Private Sub Btn_Disk_Partition_Click(sender As Object, e As EventArgs) Handles Btn_Disk_Partition.Click
        Disk_Partition_info()
    End Sub

End Class
