' Scans a 256-address IPv4 range by pinging every host in parallel on BackgroundWorker2. Replies
' are sorted into an OK list box and a TimeOut list box. Scan_Click builds scanAddresses from the
' prefix in Txt_Scan_IP, resets reportedCount, and starts both Timer1 and the worker. Each result
' is queued to the UI thread, where it is listed and counted. Timer1 polls that count to drive the
' progress display; once all 256 are in, it sorts the lists and rebuilds them as text boxes in
' numeric order. Other handlers show local IPv4 addresses, ping one address and resolve its host
' name, or colour picture boxes from a file-based address list through BackgroundWorker1.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading


Public Class Form_11_ScanIP_fast

    Dim pingTable As New DataTable
    ''' <summary>
    ''' Holds addresses read one per line from the text file; index i pairs with pictureBoxList(i).
    ''' </summary>
    Dim ipAddress As New List(Of String)
    ''' <summary>
    ''' VB arrays are declared by upper bound, so this has 256 slots (0 to 255), one per last octet;
    ''' its Count of 256 is the total that Timer1_Tick waits for.
    ''' </summary>
    Dim scanAddresses(255) As String
    Dim timer As System.Timers.Timer
    Dim pictureBoxList As New List(Of PictureBox)

    Public Sub New()
        InitializeComponent()
        Me.timer = New System.Timers.Timer
        ' 20000 ms is 20 seconds; the timer starts disabled, so OnElapsedTime runs only once
        ' Enabled is set elsewhere.
        timer.Interval = 20000
        timer.Enabled = False

        AddHandler timer.Elapsed, AddressOf OnElapsedTime

    End Sub

    Private Sub OnElapsedTime(sender As Object, e As System.Timers.ElapsedEventArgs)
        ' RunWorkerAsync throws if BackgroundWorker1 is still busy, so one ping pass has to finish
        ' within an interval.
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs)
        Using reader As New StreamReader("D:\ip address\IpAddress.txt")
            While Not reader.EndOfStream
                ' ReadLine already strips the line ending, so splitLine(0) is the whole line.
                Dim splitLine() = reader.ReadLine().Split(ControlChars.Lf)
                ipAddress.Add(splitLine(0))
            End While
            FillpingTable()
            BackgroundWorker1.RunWorkerAsync()
        End Using

    End Sub

    Private Sub FillpingTable()
        pingTable.Columns.Add("sp", GetType(String))
        pingTable.Columns.Add("picturebox", GetType(String))

        ' The blank first row shifts the data by one: row i + 1 holds ipAddress(i).
        pingTable.Rows.Add()

        For i As Integer = 0 To ipAddress.Count - 1
            ' pictureBoxList must hold at least ipAddress.Count items for this indexing.
            pingTable.Rows.Add(ipAddress(i), pictureBoxList(i))
        Next
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Thread.Sleep(300)
        ' Each iteration creates its own Ping, because one Ping instance cannot send a second
        ' request while one is in progress.
        System.Threading.Tasks.Parallel.For(0, ipAddress.Count,
            Sub(i, loopstate)
                Dim pingSender As Ping = New Ping()
                Dim pingResult As PingReply = pingSender.Send(ipAddress.Item(i))
                ' The lambda captures this iteration's i and pingResult, so each queued UI update
                ' colours its own picture box.
                Me.BeginInvoke(Sub()
                                   pictureBoxList(i).SizeMode = PictureBoxSizeMode.Zoom
                                   pictureBoxList(i).BackColor = If(pingResult.Status = IPStatus.Success, Color.Green, Color.Red)
                               End Sub)
            End Sub)

    End Sub

    Private Sub Form_scan_IP_fast_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Width = 640
        Me.Height = 410
        ' Fills the IP displays first; the GetSubnet result below then overwrites Lbl_Current_IP
        ' and Txt_Current_IP.
        Btn_CurrentIP_Click(sender, e)

        Txt_IP_ok.Visible = False
        Txt_IP_timeout.Visible = False
        LstOutput_IP_ok.Visible = True
        LstOutput_IP_TimeOut.Visible = True
        Lbl_PC_IP2.Text = ""
        Lbl_PC_IP3.Text = ""
        Lbl_PC_IP3.Visible = False

        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
        ' Places the form left of Form_00_index, 110 px from the top; with a 1920 px screen, a 300
        ' px index form and this form 640 px wide, x = 1920 - 110 - 300 - 640 = 870.
        Me.DesktopLocation = New Point(screenWidth - 110 - Form_00_index.Size.Width - Me.Size.Width, 110)

        '-----------------------------
        Dim currentIPAddress As String = GetSubnet()  ' 從來源獲取 subnet 資料
        Lbl_Current_IP.Text = currentIPAddress
        Txt_Current_IP.Text = currentIPAddress

        Dim parts As IEnumerable(Of String) = currentIPAddress.Split("."c) ' 使用 LINQ 去掉字串中的最後一個部份
        Dim result As String = parts.Take(3).Aggregate(Function(a, b) a & "." & b)
        ' The trailing dot lets Scan_Click append 0 to 255 directly.
        Txt_Scan_IP.Text = result & "."
        Txt_PingIP.Text = result & "."
    End Sub

    ''' <summary>
    ''' Timer1 ticks on the UI thread, the same thread that increments reportedCount, so the value
    ''' read here is never mid-update.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar_Scan.Value = reportedCount
        Label6.Text = reportedCount
        Label8.Text = reportedCount

        ' Label8 turns green once more than 140 of the 256 addresses have reported.
        If reportedCount <= 140 Then
            Label8.BackColor = Color.Gainsboro
        Else
            Label8.BackColor = Color.MediumSeaGreen
        End If

        ' reportedCount grows by one per queued result, so 256 means every address in
        ' scanAddresses has been listed.
        If reportedCount >= 256 Then
            Timer1.Enabled = False
            ProgressBar_Scan.Value = 255
            Label6.Text = "255"
            Label8.Text = "255"

            ' The addresses are sorted before the finish line is added, so it stays last.
            LstOutput_IP_ok.Sorted = True
            LstOutput_IP_TimeOut.Sorted = True
            LstOutput_IP_ok.Sorted = False
            LstOutput_IP_TimeOut.Sorted = False

            LstOutput_IP_ok.Items.Insert(LstOutput_IP_ok.Items.Count, Format(Now, "T") & "_Finish ")
            LstOutput_IP_ok.SelectedIndex = LstOutput_IP_ok.Items.Count - 1

            LstOutput_IP_TimeOut.Items.Insert(LstOutput_IP_TimeOut.Items.Count, Format(Now, "T") & "_Finish ")
            LstOutput_IP_TimeOut.SelectedIndex = LstOutput_IP_TimeOut.Items.Count - 1

            Btn_Scan.Enabled = True

            ' Lets the list boxes repaint before the text-building loops run.
            Application.DoEvents()

            'list box刷選完後轉為Text Box一次顯示全部內容、以節省Cpu資源 list box過度佔用資源
            Txt_IP_timeout.Text = ""
            Txt_IP_ok.Text = ""

            '讓以下三列相同長度的排成一起
            Dim i, j, LineLen As Integer
            ' Starts at 30 and shrinks to the shortest item among indexes 1 to Count - 2, which
            ' skips the Start line at 0 and the Finish line at the end.
            LineLen = 30
            j = LstOutput_IP_TimeOut.Items.Count
            For i = 1 To j - 2
                If Len(LstOutput_IP_TimeOut.Items(i).ToString) < LineLen Then
                    LineLen = Len(LstOutput_IP_TimeOut.Items(i).ToString)
                End If
            Next
            Txt_IP_timeout.Text = LstOutput_IP_TimeOut.Items(0).ToString & vbCrLf
            For j = 0 To 2
                For i = 1 To LstOutput_IP_TimeOut.Items.Count - 2
                    If Len(LstOutput_IP_TimeOut.Items(i).ToString) = LineLen + j Then
                        Txt_IP_timeout.Text = Txt_IP_timeout.Text & LstOutput_IP_TimeOut.Items(i).ToString & vbCrLf
                    End If
                Next
            Next
            Txt_IP_timeout.Text = Txt_IP_timeout.Text & LstOutput_IP_TimeOut.Items(LstOutput_IP_TimeOut.Items.Count - 1).ToString
            '----------

            Dim ii, jj, LineLen2 As Integer
            LineLen2 = 30
            jj = LstOutput_IP_ok.Items.Count
            ' Same grouping for the OK list; if it holds only the Start and Finish lines, the
            ' loops are empty and only those two lines are copied.
            For ii = 1 To jj - 2
                If Len(LstOutput_IP_ok.Items(ii).ToString) < LineLen2 Then
                    LineLen2 = Len(LstOutput_IP_ok.Items(ii).ToString)
                End If
            Next
            Txt_IP_ok.Text = LstOutput_IP_ok.Items(0).ToString & vbCrLf
            For j = 0 To 2
                For i = 1 To LstOutput_IP_ok.Items.Count - 2
                    If Len(LstOutput_IP_ok.Items(i).ToString) = LineLen2 + j Then
                        Txt_IP_ok.Text = Txt_IP_ok.Text & LstOutput_IP_ok.Items(i).ToString & vbCrLf
                    End If
                Next
            Next
            Txt_IP_ok.Text = Txt_IP_ok.Text & LstOutput_IP_ok.Items(LstOutput_IP_ok.Items.Count - 1).ToString

            Txt_IP_ok.Visible = True
            Txt_IP_timeout.Visible = True

            ' The text boxes take the list boxes' positions and replace them on screen.
            Txt_IP_ok.Location = LstOutput_IP_ok.Location
            Txt_IP_timeout.Location = LstOutput_IP_TimeOut.Location

            LstOutput_IP_ok.Visible = False
            LstOutput_IP_TimeOut.Visible = False

            Lbl_PC_IP3.Text = "Finish"
            Lbl_PC_IP3.Visible = True
        End If
    End Sub

    Private Sub Scan_Click(sender As Object, e As EventArgs) Handles Btn_Scan.Click
        Try
            ' Stays disabled until Timer1_Tick finishes, which keeps RunWorkerAsync from being
            ' called while BackgroundWorker2 is busy.
            Btn_Scan.Enabled = False

            Txt_IP_ok.Visible = False
            Txt_IP_timeout.Visible = False
            LstOutput_IP_ok.Visible = True
            LstOutput_IP_TimeOut.Visible = True

            LstOutput_IP_ok.Sorted = False
            LstOutput_IP_TimeOut.Sorted = False

            Label8.BackColor = Color.Gainsboro
            ProgressBar_Scan.Value = 0

            Lbl_PC_IP2.Text = ""
            Lbl_PC_IP3.Text = ""

            ' The leading space sorts before digits, so this Start line stays at index 0 after the
            ' sort at the finish.
            Dim timeSt As String = " " & Format(Now, "T") & "_Start"
            Lbl_PC_IP3.Visible = False

            LstOutput_IP_ok.Items.Insert(LstOutput_IP_ok.Items.Count, timeSt)
            LstOutput_IP_ok.SelectedIndex = LstOutput_IP_ok.Items.Count - 1

            LstOutput_IP_TimeOut.Items.Insert(LstOutput_IP_TimeOut.Items.Count, timeSt)
            LstOutput_IP_TimeOut.SelectedIndex = LstOutput_IP_TimeOut.Items.Count - 1

            ' Progress is polled every 300 ms rather than reported by the worker.
            Timer1.Interval = 300
            Timer1.Enabled = True

            ' Reset before the worker starts; every increment is queued on the UI thread after
            ' this point.
            reportedCount = 0
            '---------------資料準備區
            For i As Integer = 0 To 255
                scanAddresses(i) = Txt_Scan_IP.Text & i   '允許使用者輸入改變ip位置
            Next

            ' Set back to True on each run because the close and stop handlers turn it off.
            BackgroundWorker2.WorkerSupportsCancellation = True
            BackgroundWorker2.RunWorkerAsync()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Count of results delivered to the list boxes; only the UI-thread callbacks change it, and
    ''' Timer1_Tick reads it.
    ''' </summary>
    Dim reportedCount As Integer = 0

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            Thread.Sleep(500)

            System.Threading.Tasks.Parallel.For(0, scanAddresses.Count,
            Sub(i, loopstate)
                ' Stays Nothing when Send throws, so the check below sends that address to the
                ' TimeOut list.
                Dim pingResult As PingReply = Nothing
                Try
                    Using pingSender As Ping = New Ping()
                        pingResult = pingSender.Send(scanAddresses(i))
                    End Using
                Catch pingEx As Exception
                    ' An address that cannot be pinged is listed as TimeOut.
                End Try
                ' Stop keeps new iterations from starting; this iteration returns without
                ' reporting, so reportedCount stays below 256.
                If BackgroundWorker2.CancellationPending Then
                    loopstate.Stop()
                    Return
                End If
                ' ListBoxes may only be touched on the UI thread, so each result is queued there;
                ' reportedCount is therefore only ever incremented on the UI thread, one step per address.
                Me.BeginInvoke(Sub()
                                   If pingResult IsNot Nothing AndAlso pingResult.Status = IPStatus.Success Then
                                       LstOutput_IP_ok.Items.Insert(LstOutput_IP_ok.Items.Count, scanAddresses(i) & "  OK")
                                       LstOutput_IP_ok.SelectedIndex = LstOutput_IP_ok.Items.Count - 1
                                   Else
                                       LstOutput_IP_TimeOut.Items.Insert(LstOutput_IP_TimeOut.Items.Count, scanAddresses(i) & "  TimeOut")
                                       LstOutput_IP_TimeOut.SelectedIndex = LstOutput_IP_TimeOut.Items.Count - 1
                                   End If
                                   reportedCount = reportedCount + 1
                               End Sub)
            End Sub)
        Catch ex As Exception
            ' Errors after a cancel are not shown; the message box is queued because DoWork runs
            ' off the UI thread.
            If Not BackgroundWorker2.CancellationPending Then
                Me.BeginInvoke(Sub() MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error))
            End If
        End Try
    End Sub

    Private Sub Form_11_ScanIP_fast_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        BackgroundWorker2.CancelAsync()
        BackgroundWorker2.WorkerSupportsCancellation = False

        ' Cancelling the close keeps the default close from running; the form shows the index form
        ' and then disposes itself.
        e.Cancel = True
        Form_00_index.Show()

        Me.Dispose()
    End Sub

    Private Sub Btn_Scan_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Scan.MouseDown
        ' MouseDown fires before Click, so the lists are empty when Scan_Click puts the Start line
        ' at index 0, which the finish formatting relies on.
        LstOutput_IP_ok.Items.Clear()
        LstOutput_IP_TimeOut.Items.Clear()
        Lbl_PC_IP2.Text = ""
        Lbl_PC_IP3.Text = ""
    End Sub

    Private Sub Btn_Stop_Click(sender As Object, e As EventArgs)
        BackgroundWorker2.CancelAsync()
        BackgroundWorker2.WorkerSupportsCancellation = False
    End Sub

    Private Sub Btn_CurrentIP_Click(sender As Object, e As EventArgs) Handles Btn_CurrentIP.Click
        Try

            Dim ipNumber As Integer = 1
            Dim sb As New StringBuilder
            sb.Clear()

            ipNumber = 1
            ' Walks every interface's unicast addresses and numbers the IPv4, non-loopback ones.
            For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces
                For Each ip As IPAddressInformation In nic.GetIPProperties.UnicastAddresses
                    ' Loopback and IPv6 addresses are left out; ipNumber numbers the remaining ones
                    ' from 1.
                    If Not System.Net.IPAddress.IsLoopback(ip.Address) AndAlso Not (ip.Address.AddressFamily = AddressFamily.InterNetworkV6) Then
                        sb.Append("IP #" & ipNumber & ": " & ip.Address.ToString.ToUpper & vbNewLine)
                        ipNumber += 1
                    End If
                Next
            Next nic
            Txt_ShowIPV4.Text = "Current PC IP: " & vbNewLine & sb.ToString.ToUpper

            '1-----------
            Dim currentIPAddress As String
            Try
                ' Takes the first address the DNS lookup returns for this machine; any failure,
                ' including an empty list, shows a fixed message instead.
                currentIPAddress = System.Net.Dns.GetHostByName(Environment.MachineName).AddressList(0).ToString()
            Catch ex As Exception
                currentIPAddress = "無法取得IP"
            End Try
            Lbl_Current_IP.Text = currentIPAddress
            Txt_Current_IP.Text = currentIPAddress

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub Btn_CurrentIP_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_CurrentIP.MouseDown
        ' Clears the displays on MouseDown so Btn_CurrentIP_Click refills them from empty.
        Lbl_Current_IP.Text = ""
        Txt_Current_IP.Text = ""
        Txt_ShowIPV4.Text = ""
    End Sub

    Private Sub Btn_pingIP_Click(sender As Object, e As EventArgs) Handles Btn_pingIP.Click
        Try
            Txt_ShowPingIP.Text = ""  '先清空顯示ping時間
            Dim ipAddress As String = Txt_PingIP.Text
            ' My.Computer.Network.Ping returns a Boolean, with a 1000 ms timeout here.
            Dim reply = My.Computer.Network.Ping(ipAddress, 1000)
            If reply = True Then
                Txt_ShowPingIP.ForeColor = System.Drawing.Color.Blue
                Txt_ShowPingIP.Text = ipAddress & "   OK "
            Else
                Txt_ShowPingIP.ForeColor = System.Drawing.Color.Red
                Txt_ShowPingIP.Text = ipAddress & "   time out "
            End If

            Application.DoEvents()
            ' Pings the same address again and, on success, resolves its name.
            ScanNetworkForComputers()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Btn_pingIP_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_pingIP.MouseDown
        Txt_ShowPingIP.Text = ""  '先清空顯示ping時間
        ' Clears the ping and name outputs before Btn_pingIP_Click runs.
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub

    Private Sub ScanNetworkForComputers()
        Try
            '1
            Dim parts As IEnumerable(Of String) = GetSubnet().Split("."c) ' 使用 LINQ 去掉字串中的最後一個部份
            Dim result As String = parts.Take(3).Aggregate(Function(a, b) a & "." & b)

            Dim pingAddress As String = Txt_PingIP.Text
            Dim reply As PingReply
            Dim pingSender As New Ping()
            ' Uses Ping.Send's default timeout, unlike the 1000 ms check above.
            reply = pingSender.Send(pingAddress)
            If reply.Status = IPStatus.Success Then

                'If computer responded, get its name
                Dim hostName As String
                ' Reverse lookup of the pinged address; each success appends one line to TextBox1.
                Dim hostEntry As IPHostEntry = Dns.GetHostEntry(pingAddress)
                hostName = hostEntry.HostName

                TextBox1.AppendText(hostName & Environment.NewLine)

            End If

        Catch ex As Exception
            ' Errors are written into TextBox1, tagged with the method name.
            TextBox1.Text = ex.Message & "   ScanNetworkForComputers"
        End Try
    End Sub

    Private Function GetSubnet() As String

        ' "null" is returned as text when no IPv4 address is found or the lookup fails.
        Dim subnet As String = "null"

        Try

            ' Each IPv4 entry overwrites subnet, so the last one in AddressList is returned.
            For Each IP In Dns.GetHostEntry(Dns.GetHostName()).AddressList
                If IP.AddressFamily = AddressFamily.InterNetwork Then
                    Dim ipParts As String() = IP.ToString().Split(New Char() {"."c})
                    'if multiple NIC you will need to filter out Bluetooth, Nat adaptors etc.
                    subnet = String.Format("{0}.{1}.{2}.{3}", ipParts(0), ipParts(1), ipParts(2), ipParts(3))
                End If
            Next
        Catch ex As Exception
            ' Lookup failures are reported in TextBox1, and the "null" default is returned.
            TextBox1.Text = ex.Message & "    GetSubnet()  "
        End Try

        Return subnet
    End Function

End Class
