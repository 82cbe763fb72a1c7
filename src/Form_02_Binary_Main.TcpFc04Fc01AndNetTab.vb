' Polls a Modbus TCP server over the shared socket mSocket for input registers (function 04) and
' coils (function 01). It shows the raw request and reply as hex and writes each decoded sample
' into a DataGridView whose row 0 holds the labels. Each read builds a 12-byte request, sends it
' with Write, waits, and takes the reply from Read or Read_FC01. It then checks the function code
' at byte 7 and reads the data byte count at byte 8. A timer per function code repeats the read
' while the Log or Active box is checked, and counters compared against a record limit decide when
' to auto-save to CSV and clear the grid, or when to stop sampling. Other handlers show local IP
' addresses, the first interface's MAC address and OS details.
Imports System.Net.Sockets
Imports System.Net
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class Form_02_Binary_Main
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs one function 04 poll, either from the button or from Timer_ModbusTCP_FC04_Tick. Any
	''' exception, including a non-numeric address or quantity text, a socket error or a short
	''' reply, goes to the Catch block.
	''' </summary>
	Private Sub Btn_MdTcpFc04Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04Read.Click
		Try
			Dim slaveAddress As Byte = 1                'Slave的網路位址，範圍必須是0x01~0xF7，若為0x00與0xFF表示BroadCasting
			Dim FuncCode As Byte = 4                    'Modbus的功能码，唯讀取輸入暫存器，所以設為0x04
			' The transaction id is the function code, so every function 04 request carries id 4.
			Dim id As UInt16 = FuncCode                 'Modbus的首碼(又稱MBAP)的第1和2個byte表示id，通常id是Function Code
			Dim startaddress As UInt16 = 0              'Modbus TCP/IP的data，包含起始固定為0x0000，接著為該從站要寫入的暫存器位置，2個byte，0xFF00=65280，0x0064=100
			startaddress = NmrUD_MdTcpFc04Address.Text
			Dim qty As UInt16 = 20                      'Modbus TCP/IP的data最後2個byte表示寫入該從站的暫存器數目，0x0001=1 
			qty = NmrUD_MdTcpFc04Qty.Text                 '資料數目可透過度來決定
			Dim data As Byte() = ReadInputRegisters(id, slaveAddress, startaddress, FuncCode, qty)  '送出給Tcp server讀取命令
			Txt_MdTcpFc04SendMSg.Text = Display(data)
			Write(data)
			' Waits 150 ms after sending so the reply has time to arrive before Receive is called.
			System.Threading.Thread.Sleep(150)  'Thread.Sleep(time)的單位是1/1000秒，time=100表示程式暫停0.1秒

			Dim buffRecei As Byte() = Read()                    '從Tcp server讀取回來的命令，放在buffRecei
			' Read returns the whole READ_BUFFER_SIZE buffer, not just the bytes received, so the
			' reply length comes from this byte count field and not from the array length.
			Dim dataNo As Integer = buffRecei(8)                '第9個byte表示資料的byte個數
			Txt_MdTcpFc04ReceiveMsg.Text = ""
			' 檢查functioncode
			If (FuncCode = buffRecei(7)) Then   '第8個byte為Function code
				' The upper bound 8 + dataNo gives 9 + dataNo bytes: the 7-byte MBAP header, the
				' function code, the byte count, then the data. For example, 20 registers give
				' dataNo 40 and a 49-byte copy.
				Dim buffData(8 + dataNo) As Byte    'TCP/IP讀取的資料命令數目=第8個byte，第9, 10個byte表示資料的byte個數，共+2，再加上0才表示開始。其中的第9,10是一般的Modbus RTU命令
				Array.Copy(buffRecei, 0, buffData, 0, buffData.Length)
				Txt_MdTcpFc04ReceiveMsg.Text = Display(buffData)
				ModbusTCP_FC04_Record_times_Currently += 1
				LaLbl_MdTcpFc04RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC04_Record_times_Currently
				Dim total As Integer = ModbusTCP_FC04_Record_times_Currently
				' Outside Log mode sampleRow stays 1, so each read overwrites row 1.
				Dim sampleRow As Integer = 1
				' In Up mode each sample is inserted at row 1, so older samples move down and the
				' newest is always directly under the label row. In Down mode rows are appended
				' and the sample goes to the row matching its count.
				If CkBox_MdTcpFc04Log.Checked Then
					If RdBtn_MdTcpFc04Up.Checked Then
						sampleRow = 1
						Dgv_MdTcpFc04.Rows.Insert(1, 1)             'Rows.Insert(要插入Row的位置index,一次要插入幾個Row)  
					End If
					If RdBtn_MdTcpFc04Down.Checked Then
						sampleRow = total
						Dgv_MdTcpFc04.Rows.Add()
					End If
				End If
				' The grid indexer is (column, row). sampleRow picks the row, and register + 1
				' below picks the column, so register n lands in column n + 1, after Date and
				' Time.
				Dgv_MdTcpFc04.CurrentCell = Dgv_MdTcpFc04(1, sampleRow)
				Dgv_MdTcpFc04.Rows(sampleRow).HeaderCell.Value = Convert.ToString(total)
				Dgv_MdTcpFc04(0, sampleRow).Value = Format(Now(), "d") + "  "
				Dgv_MdTcpFc04(1, sampleRow).Value = "'" & Format(Now(), "T")
				Txt_MdTcpFc04Result2.Text = ""
				Txt_MdTcpFc04Result3.Text = ""
				' Each register takes 4 hex characters in the receive text because Display writes
				' 2 characters per byte. The data starts at byte 9, which is character 19 in the
				' 1-based Mid numbering. Register 1 reads characters 19 to 22, and register 2
				' starts at 23.
				For register As Integer = 1 To qty     'startaddress為word的起始位置，所以相關的擷取起始位置要減1
					Dim rxBuffHex As String = Mid(Txt_MdTcpFc04ReceiveMsg.Text, 4 * (register - 1) + 19, 4)    '傳回的命令括住資料以外還有TCP命令(Master到Slave)+SLaveAddr+FunctionCode+TCB Data命令(6個byte)+1個byte的資料命令數目
					Txt_MdTcpFc04Result2.Text = Txt_MdTcpFc04Result2.Text + rxBuffHex + vbCrLf  'TCP傳回的資料(hex格式)
					' The 4 hex digits are parsed as a signed 16-bit value, so "FF9C" gives -100
					' and "0064" gives 100.
					Dim intValue As Integer = Convert.ToInt16(rxBuffHex, 16)
					Txt_MdTcpFc04Result3.Text = Txt_MdTcpFc04Result3.Text & intValue & vbCrLf

					Dgv_MdTcpFc04(register + 1, sampleRow).Value = Convert.ToInt16(rxBuffHex, 16)
					' Labels row 0 with the register address. With start address 100, register 3
					' is labelled word 102.
					Dgv_MdTcpFc04(register + 1, 0).Value = " word" + "  " & (startaddress + register - 1)
				Next
			End If

			' The CSV save must run before the grid is cleared, or the collected rows are lost.
			' Clearing the grid also resets the counter, so in Log mode with auto-save the timer
			' keeps sampling in batches. Without auto-save, the tick handler stops the timer once
			' the count reaches the limit.
			If CkBox_MdTcpFc04Log.Checked Then
				If ((ModbusTCP_FC04_Record_times_Currently) >= (ModbusTCP_FC04_Record_times)) Then
					If CkBox_MdTcpFc04AutoSaveCsv.Checked Then
						Btn_MdTcpFc04SaveCsv_Click(sender, e)
						ModbusTCP_FC04_Record_times_Currently = 0
						Btn_ClearDGVTcpFc04_Click(sender, e)
					End If
				End If
			End If
		Catch ex As Exception
			ConnectError()
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	''' <summary>
	''' Builds a 12-byte Modbus TCP request. Each 16-bit value is split high byte first, so start
	''' address 300 becomes 1, 44. Bytes 2 and 3 are the protocol id 0, and bytes 4 and 5 give the
	''' length 6 of the unit id, function code, address and quantity that follow.
	''' </summary>
	Private Function ReadInputRegisters(id As UInt16, slaveAddress As Byte, startAddress As UInt16, functionCode As Byte, numberOfPoints As UInt16) As Byte()
		'Modbus TCP 命令(12個Bytes)的第1,2個Byte=id, 第3,4個Byte=0x0000, 第5,6個Byte=0x0006(表示6個Bytes), 第7個Byte=slaveAddress, 第8個Byte=functionCode
		Return (New Byte() {CType(id \ 256, Byte), CType(id Mod 256, Byte), 0, 0, 0, 6, slaveAddress, functionCode,
							CType(startAddress \ 256, Byte), CType(startAddress Mod 256, Byte), CType(numberOfPoints \ 256, Byte), CType(numberOfPoints Mod 256, Byte)})
	End Function
	''' <summary>
	''' Builds the same byte layout as ReadInputRegisters; only the functionCode argument decides
	''' what is requested.
	''' </summary>
	Private Function ReadHoldingRegisters(id As UInt16, slaveAddress As Byte, startAddress As UInt16, functionCode As Byte, numberOfPoints As UInt16) As Byte()
		'Modbus TCP 命令(12個Bytes)的第1,2個Byte=id, 第3,4個Byte=0x0000, 第5,6個Byte=0x0006(表示6個Bytes), 第7個Byte=slaveAddress, 第8個Byte=functionCode
		Return (New Byte() {CType(id \ 256, Byte), CType(id Mod 256, Byte), 0, 0, 0, 6, slaveAddress, functionCode,
							CType(startAddress \ 256, Byte), CType(startAddress Mod 256, Byte), CType(numberOfPoints \ 256, Byte), CType(numberOfPoints Mod 256, Byte)})
	End Function
	Private Sub DisConnect()
		If mSocket IsNot Nothing Then mSocket.Close()
	End Sub
	''' <summary>
	''' The NetworkStream is only used to check CanRead; the bytes are read directly from mSocket
	''' into a new zero-filled buffer. The received count is not returned.
	''' </summary>
	Private Function Read() As Byte()
		'讀取回數據作判斷用
		Dim stream As NetworkStream = New NetworkStream(mSocket)
		Dim buffRecei(READ_BUFFER_SIZE - 1) As Byte
		If stream.CanRead Then
			mSocket.Receive(buffRecei, buffRecei.Length, SocketFlags.None)
		End If
		Return buffRecei
	End Function
	''' <summary>
	''' Receives into the shared field buffRecei and returns that same array, so the caller and the
	''' field refer to one buffer. Bytes past the new reply keep whatever an earlier reply left
	''' there, and the caller relies on the byte count at index 8.
	''' </summary>
	Private Function Read_FC01() As Byte()
		'讀取回數據作判斷用
		Dim stream As NetworkStream = New NetworkStream(mSocket)
		If stream.CanRead Then
			mSocket.Receive(buffRecei, buffRecei.Length, SocketFlags.None)
		End If
		Return buffRecei
	End Function
	Private Function Read_FC03() As Byte()
		'讀取回數據作判斷用
		Dim stream As NetworkStream = New NetworkStream(mSocket)
		Dim buffRecei(READ_BUFFER_SIZE - 1) As Byte
		If stream.CanRead Then
			mSocket.Receive(buffRecei, buffRecei.Length, SocketFlags.None)
		End If
		Return buffRecei
	End Function
	''' <summary>
	''' Sends the whole frame on mSocket and returns the number of bytes sent; the shown callers
	''' ignore this value.
	''' </summary>
	Private Function Write(frame As Byte()) As Integer
		Return mSocket.Send(frame, frame.Length, SocketFlags.None)
	End Function
	''' <summary>
	''' Turns each byte into exactly two hex characters. The byte is first formatted as decimal
	''' text, and Hex converts that text back to a number: 10 becomes "10", then "A", then "0A"
	''' after padding. 255 becomes "FF". The position arithmetic in the function 04 handler depends
	''' on this two-character width.
	''' </summary>
	Private Function Display(frame As Byte()) As String
		Dim total As String = String.Empty
		Dim hexText As String
		For Each b As Byte In frame
			hexText = Hex(String.Format("{0:00}", b))
			If Len(hexText) <= 1 Then hexText = "0" + hexText
			total = total + hexText
		Next
		Return total
	End Function
	Private Function Display_FC03(frame As Byte()) As String
		Dim total As String = String.Empty
		Dim hexText As String
		For Each b As Byte In frame
			hexText = Hex(String.Format("{0:00}", b))
			If Len(hexText) <= 1 Then hexText = "0" + hexText
			total = total + hexText
		Next
		Return total
	End Function
	''' <summary>
	''' Produces the same 12-byte request layout as ReadInputRegisters, with the caller's function
	''' code at byte 7.
	''' </summary>
	Private Function ReadCoilStatus(id As UInt16, slaveAddress As Byte, startAddress As UInt16, functionCode As Byte, numberOfPoints As UInt16) As Byte()

		Return (New Byte() {CType(id \ 256, Byte), CType(id Mod 256, Byte), 0, 0, 0, 6, slaveAddress, functionCode,
							CType(startAddress \ 256, Byte), CType(startAddress Mod 256, Byte), CType(numberOfPoints \ 256, Byte), CType(numberOfPoints Mod 256, Byte)})

	End Function

	Private Sub Button_GetIP_Click(sender As Object, e As EventArgs) Handles Btn_GetIP.Click
		'抓取自己的IP
		Txt_showIP.Text = GetIPaddress()
		' The counter numbers the addresses across all interfaces, not per interface.
		Dim ipCount As Integer = 1
		Dim sb As New Text.StringBuilder
		'查詢所有IP
		For Each ni As NetworkInformation.NetworkInterface In NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
			For Each ip As NetworkInformation.IPAddressInformation In ni.GetIPProperties().UnicastAddresses
				sb.Append("IP #" & ipCount & ": " & ip.Address.ToString.ToUpper & vbCrLf)
				ipCount += 1
			Next
		Next
		Txt_ShowAllIP.Text = vbCrLf & "全部的IP:" & vbCrLf & sb.ToString.ToUpper
		sb.Clear()
		ipCount = 1
		'只過濾ipv4
		For Each ni As NetworkInformation.NetworkInterface In NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
			For Each ip As NetworkInformation.IPAddressInformation In ni.GetIPProperties().UnicastAddresses
				If IPAddress.IsLoopback(ip.Address) = False AndAlso
				 ip.Address.AddressFamily <> Sockets.AddressFamily.InterNetworkV6 Then
					sb.Append("IP #" & ipCount & ": " & ip.Address.ToString.ToUpper & vbCrLf)
					ipCount += 1
				End If
			Next
		Next
		'只剩下ipv4的IP
		Txt_ShowIPV4.Text = vbCrLf & "只列出ipv4及非Loopback的IP:" & vbCrLf & sb.ToString.ToUpper
	End Sub
	''' <summary>
	''' Returns the first address that DNS resolves for the local host name, or an empty string when
	''' the list is empty. The loop exits after its first pass.
	''' </summary>
	Public Shared Function GetIPaddress() As String
		Dim IP As String = String.Empty
		Dim arr As System.Net.IPAddress() = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList

		For i As Integer = 0 To arr.Length - 1
			IP = arr(i).ToString()
			Exit For
		Next
		Return IP
	End Function

	''' <summary>
	''' MouseDown fires before Click, so the boxes are emptied before each new listing is written.
	''' </summary>
	Private Sub Button_GetIP_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_GetIP.MouseDown
		Txt_showIP.Text = ""
		Txt_ShowAllIP.Text = ""
		Txt_ShowIPV4.Text = ""
	End Sub

	Private Sub Btn_GetMac_Click(sender As Object, e As EventArgs) Handles Btn_GetMac.Click
		Txt_ShowMac.Text = GetMacAddress()
		' These lines append to the existing text, so the MouseDown handler is what keeps repeated
		' clicks from stacking output.
		Txt_ShowOs.Text = Txt_ShowOs.Text + "Computer's operating system version: " & My.Computer.Info.OSVersion & vbCrLf
		Txt_ShowOs.Text = Txt_ShowOs.Text + "Computer's operating system name: " & My.Computer.Info.OSFullName & vbCrLf
		Txt_ShowOs.Text = Txt_ShowOs.Text + "Computer's operating system platform: " & My.Computer.Info.OSPlatform & vbCrLf
		Txt_ShowOs.Text = Txt_ShowOs.Text + "Computer name: " & My.Computer.Name & vbCrLf
		' Appends the raw My.Computer.Clock.TickCount value in milliseconds, with no label.
		Dim computerCount As Integer = My.Computer.Clock.TickCount
		Txt_ShowOs.Text = Txt_ShowOs.Text & computerCount & vbCrLf
	End Sub

	''' <summary>
	''' Clears the MAC and OS boxes before Btn_GetMac_Click appends new text.
	''' </summary>
	Private Sub Btn_GetMac_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_GetMac.MouseDown
		Txt_ShowMac.Text = ""
		Txt_ShowOs.Text = ""
	End Sub

	''' <summary>
	''' Takes the first interface returned by GetAllNetworkInterfaces. An empty list throws because
	''' index 0 does not exist.
	''' </summary>
	Public Function GetMacAddress()
		'===================================================================
		'Get the mac address of your system by using NetworkInterface Class:
		'===================================================================
		Return (System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress()).ToString
	End Function

	''' <summary>
	''' Rebuilds the function 04 grid and resets its sample counter. Row 0 becomes the label row,
	''' with Date and Time in columns 0 and 1 and register addresses filled in later by the read
	''' handler.
	''' </summary>
	Private Sub Btn_ClearDGVTcpFc04_Click(sender As Object, e As EventArgs) _
		Handles Btn_MdTcpFc04ClearDgv.Click
		Dgv_MdTcpFc04.Rows.Clear()
		Dgv_MdTcpFc04.Enabled = True
		Dgv_MdTcpFc04.ReadOnly = True
		Dgv_MdTcpFc04.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
		Dgv_MdTcpFc04.RowCount = DataGridRow_show
		Dgv_MdTcpFc04.ColumnCount = DataGridColumn_show
		Dgv_MdTcpFc04.RowHeadersWidth = 140
		Dgv_MdTcpFc04.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
		Dgv_MdTcpFc04.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
		''畫表格
		Dgv_MdTcpFc04.TopLeftHeaderCell.Value = " Modbus TCP"
		Dgv_MdTcpFc04.Rows(0).HeaderCell.Value = "FunCtion 04"
		Dgv_MdTcpFc04.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
		' Freezing column 1 keeps both the Date and Time columns in view. Freezing row 0 keeps the
		' address labels visible while scrolling.
		Dgv_MdTcpFc04.Columns(1).Frozen = True
		Dgv_MdTcpFc04.Rows(0).Frozen = True
		''--------------------------
		ModbusTCP_FC04_Record_times_Currently = 0
		LaLbl_MdTcpFc04RecordTimesCurrently.Text = "目前次數:　"
		For i As Integer = 1 To DataGridColumn_show
			' Str adds a leading space for positive numbers, so the headers read " 1", " 2", and
			' so on.
			Dgv_MdTcpFc04.Columns(i - 1).HeaderText = "     " & Str(i)
			Dgv_MdTcpFc04.Columns(i - 1).SortMode = DataGridViewColumnSortMode.NotSortable
			Dgv_MdTcpFc04(i - 1, 0).Style.BackColor = Color.Aqua
		Next

		Dgv_MdTcpFc04(0, 0).Value = " Date  "
		Dgv_MdTcpFc04(1, 0).Value = " Time  "
	End Sub

	Private Sub CkBox_MdTcpFc04Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc04Log.CheckedChanged
		' The sampling value is in seconds; the timer interval is in milliseconds, so 2 seconds
		' gives 2000.
		Timer_ModbusTCP_FC04.Interval = NmrUD_MdTcpFc04SamplingSec.Value * 1000  '單位為1毫秒
		If (CkBox_MdTcpFc04Log.Checked) Then
			CkBox_MdTcpFc04Log.BackColor = Color.Yellow
			' If Active was checked, unchecking it runs its handler, which disables the timer.
			' Enabling the timer at the end of this branch therefore has to come after this line.
			CkBox_MdTcpFc04Active.Checked = False
			CkBox_MdTcpFc04Active.BackColor = Color.Silver
			ModbusTCP_FC04_Record_times = NmrUD_MdTcpFc04RecordTimes.Text
			' Log mode is limited to 30 records. Any larger entry is reduced to 30, and the
			' control is updated to match.
			If (ModbusTCP_FC04_Record_times) >= 30 Then
				ModbusTCP_FC04_Record_times = 30
				NmrUD_MdTcpFc04RecordTimes.Text = 30
			End If
			ModbusTCP_FC04_Record_times_Currently = 0    '由數值邏輯檔案所定義的常數
			Btn_ClearDGVTcpFc04_Click(sender, e)  '將Dgv表格資料清空
			Timer_ModbusTCP_FC04.Enabled = True
		Else
			Timer_ModbusTCP_FC04.Enabled = False
			CkBox_MdTcpFc04Log.BackColor = Color.Silver
		End If
	End Sub
	''' <summary>
	''' Active mode works like Log mode but allows up to 900 records. Because the read handler only
	''' auto-saves when Log is checked, Active mode always stops when the count reaches the limit.
	''' Each sample overwrites row 1, since sampleRow changes only in Log mode.
	''' </summary>
	Private Sub CkBox_MdTcpFc04Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc04Active.CheckedChanged
		Timer_ModbusTCP_FC04.Interval = NmrUD_MdTcpFc04SamplingSec.Value * 1000  '單位為1毫秒
		If (CkBox_MdTcpFc04Active.Checked) Then
			CkBox_MdTcpFc04Active.BackColor = Color.Yellow
			CkBox_MdTcpFc04Log.Checked = False
			CkBox_MdTcpFc04Log.BackColor = Color.Silver
			ModbusTCP_FC04_Record_times = NmrUD_MdTcpFc04RecordTimes.Text
			If (ModbusTCP_FC04_Record_times) >= 900 Then
				ModbusTCP_FC04_Record_times = 900
				NmrUD_MdTcpFc04RecordTimes.Text = 900
			End If
			ModbusTCP_FC04_Record_times_Currently = 0    '由數值邏輯檔案所定義的常數
			Btn_ClearDGVTcpFc04_Click(sender, e)  '將Dgv表格資料清空
			Timer_ModbusTCP_FC04.Enabled = True
		Else
			Timer_ModbusTCP_FC04.Enabled = False
			CkBox_MdTcpFc04Active.BackColor = Color.Silver
		End If
	End Sub

	''' <summary>
	''' Keeps reading until the counter reaches the record limit. Then it stops the timer and
	''' unchecks Log, Active and auto-save, which also runs their CheckedChanged handlers.
	''' </summary>
	Private Sub Timer_ModbusTCP_FC04_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTCP_FC04.Tick
		If (CkBox_MdTcpFc04Log.Checked Or CkBox_MdTcpFc04Active.Checked) Then   '啟動記錄Log到達設定記錄的偵數ModbusTCP_FC04_Record_times，會自動將Dataview記錄資料途存CSV檔
			If (ModbusTCP_FC04_Record_times_Currently < ModbusTCP_FC04_Record_times) Then
				Btn_MdTcpFc04Read_Click(sender, e)
			Else
				Timer_ModbusTCP_FC04.Enabled = False
				CkBox_MdTcpFc04Log.Checked = False
				CkBox_MdTcpFc04Log.BackColor = Color.Silver
				CkBox_MdTcpFc04Active.Checked = False
				CkBox_MdTcpFc04Active.BackColor = Color.Silver
				CkBox_MdTcpFc04AutoSaveCsv.Checked = False
				CkBox_MdTcpFc04AutoSaveCsv.BackColor = Color.Silver
			End If
		End If
	End Sub

	''' <summary>
	''' Polls coils with function 01 using the same send, wait and receive sequence as the function
	''' 04 handler. Coil states are decoded from the data bytes, not from the displayed hex text.
	''' </summary>
	Private Sub Btn_MdTcpFc01Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01Read.Click
		Try
			Dim slaveAddress As Byte = 1 'Slave的網路位址，範圍必須是0x01~0xF7，若為0x00與0xFF表示BroadCasting
			Dim FuncCode As Byte = 1                    'Modbus的功能碼，讀取線圈狀態，所以設為0x01
			Dim Id As UInt16 = FuncCode                 'Modbus的首碼(又稱MBAP)的第1和2個byte表示id，通常id是Function Code
			Dim startaddress As UInt16 = NmrUD_MdTcpFc01Address.Text 'Modbus TCP/IP的data，包含起始固定為0x0000，接著為該從站要寫入的暫存器位置，2個byte，0xFF00=65280，0x0064=100
			Dim qty As UInt16 = NmrUD_MdTcpFc01Qty.Text 'Modbus TCP/IP的data最後2個byte表示寫入該從站的暫存器數目，0x0001=1
			' The request is built by ReadInputRegisters, but byte 7 carries FuncCode 1, so it is
			' a coil read.
			Dim frame As Byte() = ReadInputRegisters(Id, slaveAddress, startaddress, FuncCode, qty) '送出給Tcp server讀取命令
			Txt_MdTcpFc01SendMSg.Text = Display_FC01(frame)                                       '將送出命令顯示出來
			Write(frame)
			System.Threading.Thread.Sleep(150) 'Thread.Sleep(time)的單位是1/1000秒，time=100表示程式暫停0.1秒
			buffRecei = Read_FC01()                      '從Tcp server讀取回來的命令，放在buffRecei
			Dim dataNo As Integer = buffRecei(8) '第9個byte表示資料的byte個數
			Txt_MdTcpFc01ReceiveMsg.Text = ""
			' 檢查functioncode
			If (FuncCode = buffRecei(7)) Then      '第8個byte為Function code
				Dim buffData(8 + dataNo) As Byte    'TCP/IP讀取的資料命令數目=第8個byte，第9, 10個byte表示資料的byte個數，共+2，再加上0才表示開始。其中的第9,10是一般的Modbus RTU命令
				Array.Copy(buffRecei, 0, buffData, 0, buffData.Length)
				Txt_MdTcpFc01ReceiveMsg.Text = Display_FC01(buffData)
				'-----------------
				Dim buffData2(dataNo - 1) As Byte    '資料起始值為由0開始，判斷連續的起始值的Array.Copy(buffRecei, buffData2, buffData2.Length),但資料起始值與數量的總和是還包含起始值0，不是收到的資料數目,如起始值1,但資料的數目為 0起 + 資料 431 =4321個，而非431個，所以要將0加起來(430+1=431)。
				' Copies only the dataNo data bytes that start at reply index 9.
				Array.Copy(buffRecei, 9, buffData2, 0, buffData2.Length)  '資料第9個後的byte即為資料內容，從0開始到431，所以要將0加起來(431-1+1=431)
				' BitArray takes bits least significant first within each byte. A first data byte
				' of 0x05 gives coils True, False, True, False, False, False, False, False.
				Dim coils As Boolean() = ConvertByteArrayToBooleanArray(buffData2)
				Txt_MdTcpFc01Result.Text = String.Empty
				Txt_MdTcpFc01ResultCrLf.Text = String.Empty


				ModbusTCP_FC01_Record_times_Currently += 1
				Lbl_MdTcpFc01RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC01_Record_times_Currently
				Dim total As Integer = ModbusTCP_FC01_Record_times_Currently
				Dim sampleRow As Integer = 1
				If CkBox_MdTcpFc01Log.Checked Then
					If RdBtn_MdTcpFc01Up.Checked Then
						sampleRow = 1
						Dgv_MdTcpFc01.Rows.Insert(1, 1)             'Rows.Insert(要插入Row的位置index,一次要插入幾個Row)  
					End If
					If RdBtn_MdTcpFc01Down.Checked Then
						sampleRow = total
						Dgv_MdTcpFc01.Rows.Add()
					End If
				End If
				Dgv_MdTcpFc01.CurrentCell = Dgv_MdTcpFc01(1, sampleRow)
				Dgv_MdTcpFc01.Rows(sampleRow).HeaderCell.Value = Convert.ToString(total)
				Dgv_MdTcpFc01(0, sampleRow).Value = Format(Now(), "d") + "  "
				Dgv_MdTcpFc01(1, sampleRow).Value = "'" & Format(Now(), "T")
				'-----------------------
				Dim coilColumn As Integer = 2
				' The decoded array has dataNo times 8 entries, so the padding bits in the last
				' byte are cut off at qty. For example, qty 10 gives 2 data bytes and 16 bits, of
				' which only 10 are shown.
				For Each w As Boolean In coils
					If coilColumn - 2 >= qty Then Exit For
					Txt_MdTcpFc01Result.Text += String.Format("{0} ", w)
					Txt_MdTcpFc01ResultCrLf.Text += String.Format("{0}", w) + vbCrLf
					If w = ("True") Then
						Dgv_MdTcpFc01(coilColumn, sampleRow).Value = ("ON" + "  ")
						Dgv_MdTcpFc01(coilColumn, sampleRow).Style.BackColor = Color.Yellow
					Else
						Dgv_MdTcpFc01(coilColumn, sampleRow).Value = ("OFF" + "  ")
						Dgv_MdTcpFc01(coilColumn, sampleRow).Style.BackColor = Color.Silver
					End If
					' Columns 0 and 1 hold Date and Time, so coil k goes in column k + 2 and is
					' labelled with start address + k.
					Dgv_MdTcpFc01(coilColumn, 0).Value = (" bit" + " " & (startaddress + coilColumn - 2))
					coilColumn += 1
				Next

			End If

			' Same save-then-clear order as the function 04 handler; the clear handler also resets
			' the function 01 counter.
			If CkBox_MdTcpFc01Log.Checked Then
				If ((ModbusTCP_FC01_Record_times_Currently) >= (ModbusTCP_FC01_Record_times)) Then
					If CkBox_MdTcpFc01AutoSaveCsv.Checked Then
						Btn_MdTcpFc01SaveCsv_Click(sender, e)
						ModbusTCP_FC01_Record_times_Currently = 0
						Btn_MdTcpFc01ClearDgv_Click(sender, e)
					End If
				End If
			End If
		Catch ex As Exception
			ConnectError()
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	''' <summary>
	''' Expands the bytes into one Boolean per bit, in BitArray order.
	''' </summary>
	Private Function ConvertByteArrayToBooleanArray(data As Byte()) As Boolean()
		Dim values As New List(Of Boolean)
		Dim bits As BitArray = New BitArray(data)
		For Each b As Boolean In bits
			values.Add(b)
		Next
		Return values.ToArray()
	End Function
	''' <summary>
	''' Like Display but puts a space before each two-character byte, so 10 and 255 give " 0A FF".
	''' </summary>
	Private Function Display_FC01(data As Byte()) As String
		Dim total As String = String.Empty
		Dim hexText As String
		For Each b As Byte In data
			hexText = Hex(String.Format("{0:00}", b))
			If Len(hexText) <= 1 Then
				hexText = " 0" + hexText
			Else
				hexText = " " + hexText
			End If
			total = total + hexText
		Next
		Return total
	End Function

	''' <summary>
	''' Rebuilds the function 01 grid in the same layout as the function 04 grid and resets the
	''' function 01 counter.
	''' </summary>
	Private Sub Btn_MdTcpFc01ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01ClearDgv.Click
		Dgv_MdTcpFc01.Rows.Clear()
		Dgv_MdTcpFc01.Enabled = True
		Dgv_MdTcpFc01.ReadOnly = True
		Dgv_MdTcpFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
		Dgv_MdTcpFc01.RowCount = DataGridRow_show
		Dgv_MdTcpFc01.ColumnCount = DataGridColumn_show
		Dgv_MdTcpFc01.RowHeadersWidth = 140
		Dgv_MdTcpFc01.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
		Dgv_MdTcpFc01.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
		''畫表格
		Dgv_MdTcpFc01.TopLeftHeaderCell.Value = " Modbus TCP"
		Dgv_MdTcpFc01.Rows(0).HeaderCell.Value = "FunCtion 01"
		Dgv_MdTcpFc01.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
		Dgv_MdTcpFc01.Columns(1).Frozen = True
		Dgv_MdTcpFc01.Rows(0).Frozen = True
		''--------------------------
		ModbusTCP_FC01_Record_times_Currently = 0
		Lbl_MdTcpFc01RecordTimesCurrently.Text = "目前次數:　"
		For i As Integer = 1 To DataGridColumn_show
			Dgv_MdTcpFc01.Columns(i - 1).HeaderText = "     " & Str(i)
			Dgv_MdTcpFc01.Columns(i - 1).SortMode = DataGridViewColumnSortMode.NotSortable
			Dgv_MdTcpFc01(i - 1, 0).Style.BackColor = Color.Aqua
		Next
		Dgv_MdTcpFc01(0, 0).Value = " Date  "
		Dgv_MdTcpFc01(1, 0).Value = " Time  "

	End Sub
	''' <summary>
	''' Unchecking Log here runs its handler if Log was checked, so the timer is enabled last. The
	''' record limit is capped at 900, and the interval is the sampling seconds times 1000.
	''' </summary>
	Private Sub CkBox_MdTcpFc01Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01Active.CheckedChanged
		Timer_ModbusTCP_FC01.Interval = NmrUD_MdTcpFc01SamplingSec.Value * 1000  '單位為1毫秒
		If (CkBox_MdTcpFc01Active.Checked) Then
			CkBox_MdTcpFc01Active.BackColor = Color.Yellow
			CkBox_MdTcpFc01Log.Checked = False
			CkBox_MdTcpFc01Log.BackColor = Color.Silver
			ModbusTCP_FC01_Record_times = NmrUD_MdTcpFc01RecordTimes.Text
			If (ModbusTCP_FC01_Record_times) >= 900 Then
				ModbusTCP_FC01_Record_times = 900
				NmrUD_MdTcpFc01RecordTimes.Text = 900
			End If
			ModbusTCP_FC01_Record_times_Currently = 0    '由數值邏輯檔案所定義的常數
			Btn_MdTcpFc01ClearDgv_Click(sender, e)  '將Dgv表格資料清空
			Timer_ModbusTCP_FC01.Enabled = True
		Else
			Timer_ModbusTCP_FC01.Enabled = False
			CkBox_MdTcpFc01Active.BackColor = Color.Silver
		End If
	End Sub

	''' <summary>
	''' Stops function 01 sampling and unchecks Log, Active and auto-save once the counter reaches
	''' the record limit; otherwise it runs one read.
	''' </summary>
	Private Sub Timer_ModbusTCP_FC01_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTCP_FC01.Tick
		If (CkBox_MdTcpFc01Log.Checked Or CkBox_MdTcpFc01Active.Checked) Then   '啟動記錄Log到達設定記錄的偵數ModbusTCP_FC01_Record_times，會自動將Dataview記錄資料途存CSV檔
			If (ModbusTCP_FC01_Record_times_Currently < ModbusTCP_FC01_Record_times) Then
				Btn_MdTcpFc01Read_Click(sender, e)
			Else
				Timer_ModbusTCP_FC01.Enabled = False
				CkBox_MdTcpFc01Log.Checked = False
				CkBox_MdTcpFc01Log.BackColor = Color.Silver
				CkBox_MdTcpFc01Active.Checked = False
				CkBox_MdTcpFc01Active.BackColor = Color.Silver
				CkBox_MdTcpFc01AutoSaveCsv.Checked = False
				CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Silver
			End If
		End If
	End Sub

End Class
