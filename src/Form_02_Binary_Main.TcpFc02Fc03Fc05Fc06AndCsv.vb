' Drives the Modbus TCP panel of the form: request frames for function codes 2, 3, 5 and 6 are
' built byte by byte, sent on the shared socket mSocket, and after a fixed pause the reply is read
' back and shown as hex beside the request. Function code 2 and 3 readings also go into a
' DataGridView, one row per poll, with a per-code counter of polls. The Active and Log checkboxes
' start the polling timers and set a cap on that counter, 900 or 30. In Log mode with auto-save
' on, the grid is written to CSV through SaveDgvCsv and rebuilt once the counter reaches the cap.
' Each grid must be rebuilt by its ClearDgv routine before a read writes rows, because that
' routine sets the row and column counts and resets the counter.
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Threading
Imports System.Timers
Imports System.Windows
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Log and Active share one timer and exclude each other. The interval is set before the
    ''' branch, so it also changes on uncheck; 2 seconds in the control gives 2000 ms.
    ''' </summary>
    Private Sub CkBox_MdTcpFc01Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01Log.CheckedChanged

        Timer_ModbusTCP_FC01.Interval = NmrUD_MdTcpFc01SamplingSec.Value * 1000

        If CkBox_MdTcpFc01Log.Checked = True Then

            CkBox_MdTcpFc01Log.BackColor = Color.Yellow

            CkBox_MdTcpFc01Active.Checked = False : CkBox_MdTcpFc01Active.BackColor = Color.Silver

            ModbusTCP_FC01_Record_times = NmrUD_MdTcpFc01RecordTimes.Text
            ' Both statements after Then belong to the single-line If, so 45 entered becomes 30 in
            ' the variable and in the control.
            If ModbusTCP_FC01_Record_times >= 30 Then ModbusTCP_FC01_Record_times = 30 : NmrUD_MdTcpFc01RecordTimes.Text = 30

            ModbusTCP_FC01_Record_times_Currently = 0
            ' Rebuilds the empty grid and its header row, so the first logged poll lands in row 1.
            call Btn_MdTcpFc01ClearDgv_Click(sender, e)

            Timer_ModbusTCP_FC01.Enabled = True

        Else

            Timer_ModbusTCP_FC01.Enabled = False

            CkBox_MdTcpFc01Log.BackColor = Color.Silver

        End If

    End Sub

	''' <summary>
	''' Transaction id is the function code, so every write goes out with id 6; the 40001 default is
	''' always replaced by the control value.
	''' </summary>
	Private Sub Btn_MdTcpFc06Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc06Write.Click
		Try
			Dim slaveAddress As Byte = 1
			Dim functionCode As Byte = 6
			Dim transactionId As UShort = functionCode
			'Holding register address, start from 0
			Dim startAddress As UShort = 40001
			startAddress = Convert.ToUInt16(NmrUD_MdTcpFc06Address.Value)

			'Writing value
			Dim value As Integer = Convert.ToInt32(NmrUD_MdTcpFc06SetValue.Value)
			' Negative inputs are mapped to their 16-bit two's complement, for example -1 becomes
			' 65535 (FFFF). Anything still outside 0 to 65535 throws in CType and ends in the
			' Catch.
			If value < 0 Then value = value + &H10000

			Dim data As UShort = CType(value, UShort)

			Dim frame As Byte() = WriteSingleRegister(transactionId, slaveAddress, startAddress, functionCode, data)

			Txt_MdTcpFc06SendMsg.Text = Display_FC06(frame)

			Write_FC06(frame)
			' Fixed 100 ms pause before the blocking read; a write single register reply echoes
			' the 12-byte request, hence frameLen 12.
			Thread.Sleep(100)
			Dim buff As Byte() = Read_FC06()
			Dim frameLen As Integer = 12
			Dim frame1 As Byte() = New Byte(frameLen - 1) {}
			Array.Copy(buff, 0, frame1, 0, frame1.Length)

			Txt_MdTcpFc06ReceiveMsg.Text = Display_FC06(frame1)

		Catch ex As Exception
			' Any exception, a conversion error included, goes through ConnectError before the
			' message box.
			ConnectError()
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	''' <summary>
	''' Frame layout: bytes 0-1 transaction id big-endian, 2-3 protocol id 0, 4-5 length 6 (unit id,
	''' function code, two address bytes, two value bytes), then those six bytes. Id 6, unit 1,
	''' address 10 and value 300 give 00 06 00 00 00 06 01 06 00 0A 01 2C.
	''' </summary>
	Private Function WriteSingleRegister(ByVal id As UShort, ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal functionCode As Byte, ByVal data As UShort) As Byte()
		Dim frameLen As Integer = 6
		frameLen += 6
		Dim buffer As Byte() = New Byte(frameLen - 1) {}
		' GetBytes returns machine byte order; on a little-endian machine 0x1234 gives {34,12}, so
		' taking index 1 then 0 writes the value high byte first.
		Dim _data As Byte() = BitConverter.GetBytes(data)
		buffer(0) = CByte((id) \ 256)
		buffer(1) = CByte((id) Mod 256)
		buffer(2) = 0
		buffer(3) = 0
		buffer(4) = CByte((0) \ 256)
		buffer(5) = CByte(6)
		buffer(6) = slaveAddress
		buffer(7) = functionCode
		buffer(8) = CByte((startAddress) \ 256)
		buffer(9) = CByte((startAddress) Mod 256)
		buffer(10) = _data(1)
		buffer(11) = _data(0)
		Return buffer
	End Function

	''' <summary>
	''' The NetworkStream is only used for its CanRead test. Receive blocks until data arrives and
	''' fills at most 12 bytes; its count is not used, so a shorter reply leaves the tail zero.
	''' </summary>
	Private Function Read_FC06() As Byte()
		Dim netStream As New NetworkStream(mSocket)
		Dim expData As Byte() = New Byte(11) {}
		If netStream.CanRead Then
			mSocket.Receive(expData, expData.Length, SocketFlags.None)
			Return expData
		End If
		Return expData
	End Function

	Private Function Write_FC06(ByVal frame As Byte()) As Integer
		Return mSocket.Send(frame, frame.Length, SocketFlags.None)
	End Function

	''' <summary>
	''' Each byte becomes two uppercase hex digits and a space, so {01, AB} gives "01 AB ".
	''' </summary>
	Private Function Display_FC06(ByVal frame As Byte()) As String
		Dim str As String = String.Empty
		For Each x As Byte In frame
			str += [String].Format("{0:X2} ", x)
		Next
		Return str
	End Function

	''' <summary>
	''' MouseDown fires before Click, so the boxes are blank before the new exchange fills them.
	''' </summary>
	Private Sub Btn_MdTcpFc06Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc06Write.MouseDown
		Txt_MdTcpFc06SendMsg.Text = ""
		Txt_MdTcpFc06ReceiveMsg.Text = ""
		Txt_MdTcpFc06Errors.Text = ""
	End Sub
	''' <summary>
	''' Coil ON is sent as FF 00 in bytes 10-11; the Off handler sends 00 00 through the same
	''' builder.
	''' </summary>
	Private Sub Btn_MdTcpFc05On_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc05On.Click
		Dim slaveAddress As Byte = 1
		Dim functionCode As Byte = 5
		Dim transactionId As UShort = functionCode
		Dim startAddress As UShort = 0
		startAddress = Convert.ToUInt16(NmrUD_MdTcpFc05Address.Value)
		Dim data As Byte = &HFF
		Try

			Dim frame As Byte() = WriteSingleCoil(transactionId, slaveAddress, startAddress, functionCode, data)

			Txt_MdTcpFc05SendMsg.Text = (Display_FC05(frame))

			Write_FC05(frame)
			Thread.Sleep(150)
			Dim buff As Byte() = Read_FC05()
			' The reply is shown only when byte 7 holds 5. A Modbus exception reply has the high
			' bit set in that byte (0x85), so it leaves the receive box empty.
			If functionCode = buff(7) Then
				Dim frameLen = 6
				frameLen += 6
				Dim frame1 As Byte() = New Byte(frameLen - 1) {}
				Array.Copy(buff, 0, frame1, 0, frame1.Length)
				Txt_MdTcpFc05ReceiveMsg.Text = (Display_FC05(frame1))
			End If

		Catch ex As Exception
			ConnectError()
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	Private Sub Btn_MdTcpFc05Off_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc05Off.Click
		Dim slaveAddress As Byte = 1
		Dim functionCode As Byte = 5
		Dim transactionId As UShort = functionCode
		Dim startAddress As UShort = 0
		startAddress = Convert.ToUInt16(NmrUD_MdTcpFc05Address.Value)
		Dim data As Byte = &H0
		Try

			Dim frame As Byte() = WriteSingleCoil(transactionId, slaveAddress, startAddress, functionCode, data)

			Txt_MdTcpFc05SendMsg.Text = Display_FC05(frame)

			Write_FC05(frame)
			Thread.Sleep(150)
			Dim buff As Byte() = Read_FC05()
			If functionCode = buff(7) Then

				Dim frameLen As Integer = 6
				frameLen += 6
				Dim frame1 As Byte() = New Byte(frameLen - 1) {}
				Array.Copy(buff, 0, frame1, 0, frame1.Length)
				Txt_MdTcpFc05ReceiveMsg.Text = (Display_FC05(frame1))
			End If

		Catch ex As Exception

			ConnectError()
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	''' <summary>
	''' Same header as WriteSingleRegister, but only the low byte of data is sent, followed by 0. A
	''' data value above 255 throws in CByte.
	''' </summary>
	Private Function WriteSingleCoil(ByVal id As UShort, ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal functionCode As Byte, ByVal data As UShort) As Byte()
		Return New Byte() {CByte((id) \ &H100), CByte((id) Mod &H100), 0, 0, CByte((0) \ &H100), CByte(6), slaveAddress, functionCode, CByte((startAddress) \ &H100), CByte((startAddress) Mod &H100), CByte(data), 0}
	End Function

	''' <summary>
	''' Reads into a fresh READ_BUFFER_SIZE buffer; callers index byte 7, so it must be at least 8
	''' bytes long.
	''' </summary>
	Private Function Read_FC05() As Byte()
		Dim netStream As New NetworkStream(mSocket)
		Dim expData As Byte() = New Byte(READ_BUFFER_SIZE - 1) {}
		If netStream.CanRead Then
			mSocket.Receive(expData, expData.Length, SocketFlags.None)
			Return expData
		End If
		Return expData
	End Function

	Private Function Write_FC05(ByVal frame As Byte()) As Integer
		Return mSocket.Send(frame, frame.Length, SocketFlags.None)
	End Function

	Private Function Display_FC05(ByVal frame As Byte()) As String
		Dim str As String = String.Empty
		For Each x As Byte In frame
			str += [String].Format("{0:X2} ", x)
		Next
		Return str
	End Function
	Private Sub Btn_MdTcpFc05On_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc05On.MouseDown
		Txt_MdTcpFc05SendMsg.Text = ""
		Txt_MdTcpFc05ReceiveMsg.Text = ""
	End Sub
	Private Sub Btn_MdTcpFc05Off_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc05Off.MouseDown
		Txt_MdTcpFc05SendMsg.Text = ""
		Txt_MdTcpFc05ReceiveMsg.Text = ""
	End Sub

	''' <summary>
	''' The address and quantity defaults are replaced by the control texts through implicit
	''' string-to-UShort conversion, and text that is not a number throws into the Catch.
	''' </summary>
	Private Sub Btn_MdTcpFc02Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02Read.Click
		Try

			Dim slaveAddress As Byte = 1
			Dim functionCode As Byte = 2
			Dim transactionId As UShort = functionCode
			'input register address, start from 0
			Dim startAddress As UShort = 0
			'Reading register address
			startAddress = NmrUD_MdTcpFc02Address.Text
			'reading register quantity
			Dim quantity As UShort = 20
			quantity = NmrUD_MdTcpFc02Qty.Text
			Dim frame As Byte() = ReadInputRegisters(transactionId, slaveAddress, startAddress, functionCode, quantity)

			Txt_MdTcpFc02SendMSg.Text = Display_FC02(frame)

			Write(frame)
			Thread.Sleep(150)
			' Read_02 fills the form-level buffRecei in place and returns that same array.
			buffRecei = Read_02()

			' Byte 8 of a read reply is the data byte count. The shown frame is 7 header bytes
			' plus the function code, the count byte and the data; 20 inputs arrive in 3 bytes,
			' which makes 12.
			Dim dataLen As Integer = buffRecei(8)
			Txt_MdTcpFc02ReceiveMsg.Text = ""
			If functionCode = buffRecei(7) Then

				Dim frameLen As Integer = 8 + dataLen + 1

				Dim frame1 As Byte() = New Byte(frameLen - 1) {}

				Array.Copy(buffRecei, 0, frame1, 0, frame1.Length)
				Txt_MdTcpFc02ReceiveMsg.Text = (Display_FC02(frame1))

				Dim data As Byte() = New Byte(dataLen - 1) {}
				Array.Copy(buffRecei, 9, data, 0, data.Length)

				' Data starts at byte 9. The loop below keeps only quantity entries, since the
				' byte count rounds up to whole bytes.
				Dim bools As Boolean() = ConvertByteArrayToBooleanArray(data)
				Txt_MdTcpFc02Result.Text = String.Empty
				txtResult_FC02_CRLF.Text = String.Empty

				'-at DGV Record varible
				ModbusTCP_FC02_Record_times_Currently += 1
				Lbl_MdTcpFc02RecordTimesCurrently.Text = ("目前次數:" & "　") & ModbusTCP_FC02_Record_times_Currently

				'--At DataGridView show Result.
				Dim DataGridX As Integer = ModbusTCP_FC02_Record_times_Currently
				' Row 0 holds the headers. Up mode inserts a new row 1 so the newest poll is on
				' top, and Down mode appends and writes row N for poll N. With Log off, DataGridY
				' stays 1 and each poll overwrites row 1.
				Dim DataGridY As Integer = 1   '1==row 1 , insert 

				If CkBox_MdTcpFc02Log.Checked = True Then
					'Scan Insert 1 line , from  UP or Down.
					If RdBtn_MdTcpFc02Up.Checked = True Then
						DataGridY = 1
						Dgv_MdTcpFc02.Rows.Insert(1, 1)
					End If
					If RdBtn_MdTcpFc02Down.Checked = True Then
						DataGridY = DataGridX
						Dgv_MdTcpFc02.Rows.Add()
					End If
				End If

				'Fist Row Show Date Time, Second ROW Show data.
				Dgv_MdTcpFc02.CurrentCell = Dgv_MdTcpFc02.Item(1, (DataGridY))   'Jump Current Cell to (1,1)
				' The row header carries the poll number. The leading apostrophe on the time goes
				' into the cell text and from there into the CSV.
				Dgv_MdTcpFc02.Rows(DataGridY).HeaderCell.Value = Convert.ToString(DataGridX)   'Show times at Left Top Corner
				Dgv_MdTcpFc02.Item(0, (DataGridY)).Value = Format(Now(), "d") + "  "
				Dgv_MdTcpFc02.Item(1, (DataGridY)).Value = "'" + Format(Now(), "T")

				Dim CellX As Integer = 2
				For Each data_Boolean As Boolean In bools
					' Columns 0 and 1 hold date and time, so bit k goes to column k+2; the test
					' stops after quantity bits.
					If CellX - 2 >= quantity Then Exit For

					'Input , Show txtResult data
					Txt_MdTcpFc02Result.Text += String.Format("{0} ", data_Boolean)
					txtResult_FC02_CRLF.Text += String.Format("{0}", data_Boolean) + vbCrLf

					'--At DGV show data--
					If data_Boolean = "True" Then
						Dgv_MdTcpFc02.Item(CellX, DataGridY).Value = "ON" + "  "
						Dgv_MdTcpFc02.Item(CellX, DataGridY).Style.BackColor = Color.Yellow
					Else
						Dgv_MdTcpFc02.Item(CellX, DataGridY).Value = "OFF" + "  "
						Dgv_MdTcpFc02.Item(CellX, DataGridY).Style.BackColor = Color.Silver
					End If
					' Labels the column in header row 0 with its input address; start 100 puts
					' "bit 102" on column 4.
					Dgv_MdTcpFc02.Item(CellX, 0).Value = " bit " & (startAddress + CellX - 2)

					CellX += 1

				Next

			End If

			'---Auto saveCSV----------------
			If CkBox_MdTcpFc02Log.Checked = True Then
				' Auto-save only runs in Log mode once the counter reaches the cap. The CSV is
				' written first and the grid cleared after. Without auto-save the counter keeps
				' rising past the cap and rows keep being added.
				If ModbusTCP_FC02_Record_times_Currently >= ModbusTCP_FC02_Record_times Then
					If CkBox_MdTcpFc02AutoSaveCsv.Checked = True Then
						call Btn_MdTcpFc02SaveCsv_Click(sender, e)

						'---Begin to Record(new start)
						ModbusTCP_FC02_Record_times_Currently = 0
						call Btn_MdTcpFc02ClearDgv_Click(sender, e)
					End If
				End If
			End If

		Catch ex As Exception
			ConnectError()
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	''' <summary>
	''' Each byte is first written as a decimal string, which Hex then converts to hex: 10 gives
	''' "10", then "A", then " 0A". Every byte is preceded by a space, so the result starts with
	''' one.
	''' </summary>
	Private Function Display_FC02(ByVal data As Byte()) As String
		Dim result As String = String.Empty
		Dim hexText As String

		For Each x As Byte In data
			hexText = Hex([String].Format("{0:00}", x))
			If Len(hexText) <= 1 Then
				hexText = " " + "0" + hexText
			Else
				hexText = " " + hexText
			End If
			result += hexText
		Next
		Return result
	End Function
	''' <summary>
	''' Receive overwrites only as many bytes of buffRecei as arrive; the count in byte 8 decides
	''' how much of the buffer is used.
	''' </summary>
	Private Function Read_02() As Byte()
		Dim netStream As New NetworkStream(mSocket)
		If netStream.CanRead Then
			mSocket.Receive(buffRecei, buffRecei.Length, SocketFlags.None) ' Get the reply.
			Return buffRecei
		End If
		Return buffRecei
	End Function

	''' <summary>
	''' Shared setup for a fresh FC02 grid, called by the Clear button, both mode checkboxes and
	''' auto-save.
	''' </summary>
	Private Sub Btn_MdTcpFc02ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02ClearDgv.Click

		'---DGV = Data grid view , Set---
		Dgv_MdTcpFc02.Rows.Clear()   'clear all row
		Dgv_MdTcpFc02.Enabled = True
		Dgv_MdTcpFc02.ReadOnly = True
		Dgv_MdTcpFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

		'---Set Row and Column number  of dgv_ FC02 REcord---
		Dgv_MdTcpFc02.RowCount = DataGridRow_show
		Dgv_MdTcpFc02.ColumnCount = DataGridColumn_show
		Dgv_MdTcpFc02.RowHeadersWidth = 140
		Dgv_MdTcpFc02.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
		Dgv_MdTcpFc02.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
		Dgv_MdTcpFc02.TopLeftHeaderCell.Value = " Modbus TCP"

		Dgv_MdTcpFc02.Rows(0).HeaderCell.Value = "FunCtion 02"
		Dgv_MdTcpFc02.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

		'---Freez cell in 2 line---
		Dgv_MdTcpFc02.Columns(1).Frozen = True   'Freez 2 column
		Dgv_MdTcpFc02.Rows(0).Frozen = True      'Freez first row

		'-at DGV Record varible
		ModbusTCP_FC02_Record_times_Currently = 0
		Lbl_MdTcpFc02RecordTimesCurrently.Text = ("目前次數:" & "　")

		' Str adds a leading space for positive numbers, so the headers read "      1", "      2"
		' and so on.
		For Index_x As Integer = 1 To DataGridColumn_show
			Dgv_MdTcpFc02.Columns(Index_x - 1).HeaderText = "     " + Str(Index_x)   '在row 0 為date time 。
			Dgv_MdTcpFc02.Columns(Index_x - 1).SortMode = DataGridViewColumnSortMode.NotSortable
			Dgv_MdTcpFc02(Index_x - 1, 0).Style.BackColor = Color.Aqua
		Next

		Dgv_MdTcpFc02(0, 0).Value = " Date  "
		Dgv_MdTcpFc02(1, 0).Value = " Time  "

	End Sub

	''' <summary>
	''' Same layout as the FC02 grid, for holding registers, with its own counter and label.
	''' </summary>
	Private Sub Btn_MdTcpFc03ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03ClearDgv.Click

		'---DGV = Data grid view , Set---
		Dgv_MdTcpFc03.Rows.Clear()   'clear all row
		Dgv_MdTcpFc03.Enabled = True
		Dgv_MdTcpFc03.ReadOnly = True
		Dgv_MdTcpFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

		'---Set Row and Column number  of dgv_ FC03 REcord---
		Dgv_MdTcpFc03.RowCount = DataGridRow_show
		Dgv_MdTcpFc03.ColumnCount = DataGridColumn_show
		Dgv_MdTcpFc03.RowHeadersWidth = 140
		Dgv_MdTcpFc03.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
		Dgv_MdTcpFc03.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
		Dgv_MdTcpFc03.TopLeftHeaderCell.Value = " Modbus TCP"

		Dgv_MdTcpFc03.Rows(0).HeaderCell.Value = "FunCtion 03"
		Dgv_MdTcpFc03.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

		'---Freez cell in 2 line---
		Dgv_MdTcpFc03.Columns(1).Frozen = True   'Freez 2 column
		Dgv_MdTcpFc03.Rows(0).Frozen = True      'Freez first row

		'-at DGV Record varible
		ModbusTCP_FC03_Record_times_Currently = 0
		Lbl_MdTcpFc03RecordTimesCurrently.Text = ("目前次數:" & "　")

		For Index_y As Integer = 1 To DataGridColumn_show
			Dgv_MdTcpFc03.Columns(Index_y - 1).HeaderText = "     " + Str(Index_y)   '在row 0 為date time 。
			Dgv_MdTcpFc03.Columns(Index_y - 1).SortMode = DataGridViewColumnSortMode.NotSortable
			Dgv_MdTcpFc03(Index_y - 1, 0).Style.BackColor = Color.Aqua
		Next

		Dgv_MdTcpFc03(0, 0).Value = " Date  "
		Dgv_MdTcpFc03(1, 0).Value = " Time  "

	End Sub

	''' <summary>
	''' Each read button blanks its send and receive boxes on MouseDown, before its Click handler
	''' runs.
	''' </summary>
	Private Sub Btn_MdTcpFc01Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc01Read.MouseDown
		Txt_MdTcpFc01SendMSg.Text = ""
		Txt_MdTcpFc01ReceiveMsg.Text = ""
	End Sub
	Private Sub Btn_MdTcpFc02Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc02Read.MouseDown
		Txt_MdTcpFc02SendMSg.Text = ""
		Txt_MdTcpFc02ReceiveMsg.Text = ""
	End Sub
	Private Sub Btn_MdTcpFc03Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc03Read.MouseDown
		Txt_MdTcpFc03SendMSg.Text = ""
		Txt_MdTcpFc03ReceiveMsg.Text = ""
	End Sub
	Private Sub Btn_MdTcpFc04Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc04Read.MouseDown
		Txt_MdTcpFc04SendMSg.Text = ""
		Txt_MdTcpFc04ReceiveMsg.Text = ""
	End Sub

	Private Sub Btn_MdTcpFc03Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03Read.Click
		Try

			Dim slaveAddress As Byte = 1
			Dim functionCode As Byte = 3
			'Transaction ID be the same as function code.
			Dim transactionId As UShort = functionCode

			'holding register address, start from 0
			Dim startAddress As UShort = 0
			'Reading register address
			startAddress = NmrUD_MdTcpFc03Address.Text
			'reading register quantity
			Dim quantity As UShort = 16
			quantity = NmrUD_MdTcpFc03Qty.Text

			Dim frame As Byte() = ReadHoldingRegisters(transactionId, slaveAddress, startAddress, functionCode, quantity)

			Txt_MdTcpFc03SendMSg.Text = Display_FC03(frame)


			' Write is the general send routine shared with function code 2; the reply is read
			' after a fixed 150 ms pause.
			Write(frame)
			Thread.Sleep(150)
			Dim buff As Byte() = Read_FC03()

			Dim dataLen As Integer = buff(8)

			Txt_MdTcpFc03ReceiveMsg.Text = ""
			If functionCode = buff(7) Then

				' Header, function code and count byte make 9 bytes; 16 registers give a count of
				' 32 and a 41-byte frame.
				Dim frameLen As Integer = 9 + dataLen

				Dim frame1 As Byte() = New Byte(frameLen - 1) {}

				Array.Copy(buff, 0, frame1, 0, frame1.Length)
				Txt_MdTcpFc03ReceiveMsg.Text = Display_FC03(frame1)

				'---Record varible---
				ModbusTCP_FC03_Record_times_Currently += 1
				Lbl_MdTcpFc03RecordTimesCurrently.Text = ("目前次數:" & "　") & ModbusTCP_FC03_Record_times_Currently


				'--At DataGridView show Result.
				Dim DataGridX As Integer = ModbusTCP_FC03_Record_times_Currently
				Dim DataGridY As Integer = 1   '1==row 1 , insert 

				If CkBox_MdTcpFc03Log.Checked = True Then
					'Scan Insert 1 line , from  UP or Down.
					If RdBtn_MdTcpFc03Up.Checked = True Then
						DataGridY = 1
						Dgv_MdTcpFc03.Rows.Insert(1, 1)
					End If
					If RdBtn_MdTcpFc03Down.Checked = True Then
						DataGridY = DataGridX
						Dgv_MdTcpFc03.Rows.Add()
					End If
				End If

				'Fist Row Show Date Time, Second ROW Show data.
				Dgv_MdTcpFc03.CurrentCell = Dgv_MdTcpFc03.Item(1, (DataGridY))   'Jump Current Cell to (1,1)
				Dgv_MdTcpFc03.Rows(DataGridY).HeaderCell.Value = Convert.ToString(DataGridX)   'Show times at Left Top Corner
				Dgv_MdTcpFc03.Item(0, (DataGridY)).Value = Format(Now(), "d") + "  "
				Dgv_MdTcpFc03.Item(1, (DataGridY)).Value = "'" + Format(Now(), "T")

				Txt_MdTcpFc03Result2.Text = ""
				Txt_MdTcpFc03Result3.Text = ""

				For CellX As Integer = 1 To quantity

					' The offsets read the receive text as two hex digits per byte with nothing
					' between them: 9 header bytes fill characters 1-18, so register 1 is
					' characters 19-22, register 2 is 23-26, and so on.
					Dim str_X As String = Mid(Txt_MdTcpFc03ReceiveMsg.Text, ((CellX - 1) * 4) + 19, 4)

					Txt_MdTcpFc03Result2.Text += str_X + vbCrLf

					' ToInt16 reads the four digits as a signed 16-bit value, so "FFFF" gives -1
					' and "8000" gives -32768.
					Dim int_X As Integer = Convert.ToInt16(str_X, 16)

					Txt_MdTcpFc03Result3.Text &= int_X & vbCrLf

					' Register CellX goes to column CellX+1 because columns 0 and 1 hold date and
					' time; its header shows the register address.
					Dgv_MdTcpFc03.Item(CellX + 1, DataGridY).Value = Convert.ToInt16(str_X, 16)
					Dgv_MdTcpFc03.Item(CellX + 1, 0).Value = " word  " & (startAddress + CellX - 1)

				Next

			End If

			'---Auto saveCSV----------------
			If CkBox_MdTcpFc03Log.Checked = True Then
				If ModbusTCP_FC03_Record_times_Currently >= ModbusTCP_FC03_Record_times Then
					If CkBox_MdTcpFc03AutoSaveCsv.Checked = True Then
						call Btn_MdTcpFc03SaveCsv_Click(sender, e)

						'---Begin to Record(new start)
						ModbusTCP_FC03_Record_times_Currently = 0
						call Btn_MdTcpFc03ClearDgv_Click(sender, e)
					End If
				End If
			End If

		Catch ex As Exception
			ConnectError()
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	''' <summary>
	''' Active mode caps the count at 900. Unchecking Log fires the Log handler, which stops the
	''' shared timer, so enabling the timer must stay the last step here.
	''' </summary>
	Private Sub CkBox_MdTcpFc03Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03Active.CheckedChanged

		Timer_ModbusTcp_Fc03.Interval = NmrUD_MdTcpFc03SamplingSec.Value * 1000

		If CkBox_MdTcpFc03Active.Checked = True Then

			CkBox_MdTcpFc03Active.BackColor = Color.Yellow

			CkBox_MdTcpFc03Log.Checked = False
			CkBox_MdTcpFc03Log.BackColor = Color.Silver

			' The control text goes through implicit numeric conversion before the cap is checked.
			ModbusTCP_FC03_Record_times = NmrUD_MdTcpFc03RecordTimes.Text

			If ModbusTCP_FC03_Record_times >= 900 Then
				ModbusTCP_FC03_Record_times = 900
				NmrUD_MdTcpFc03RecordTimes.Text = 900
			End If

			ModbusTCP_FC03_Record_times_Currently = 0
			call Btn_MdTcpFc03ClearDgv_Click(sender, e)

			Timer_ModbusTcp_Fc03.Enabled = True

		Else
			Timer_ModbusTcp_Fc03.Enabled = False

			CkBox_MdTcpFc03Active.BackColor = Color.Silver

		End If

	End Sub
	''' <summary>
	''' Log mode caps the count at 30, and only this mode grows the grid and triggers auto-save in
	''' the read handler.
	''' </summary>
	Private Sub CkBox_MdTcpFc03Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03Log.CheckedChanged

		Timer_ModbusTcp_Fc03.Interval = NmrUD_MdTcpFc03SamplingSec.Value * 1000

		If CkBox_MdTcpFc03Log.Checked = True Then

			CkBox_MdTcpFc03Log.BackColor = Color.Yellow

			' This fires the Active handler, which turns the timer off, so the timer is enabled
			' afterwards.
			CkBox_MdTcpFc03Active.Checked = False
			CkBox_MdTcpFc03Active.BackColor = Color.Silver

			ModbusTCP_FC03_Record_times = NmrUD_MdTcpFc03RecordTimes.Text
			If ModbusTCP_FC03_Record_times >= 30 Then ModbusTCP_FC03_Record_times = 30 : NmrUD_MdTcpFc03RecordTimes.Text = 30

			ModbusTCP_FC03_Record_times_Currently = 0
			call Btn_MdTcpFc03ClearDgv_Click(sender, e)

			Timer_ModbusTcp_Fc03.Enabled = True

		Else

			Timer_ModbusTcp_Fc03.Enabled = False

			CkBox_MdTcpFc03Log.BackColor = Color.Silver

		End If

	End Sub

	''' <summary>
	''' Same pattern as the FC03 Active handler, using the FC02 controls, timer and counter.
	''' </summary>
	Private Sub CkBox_MdTcpFc02Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02Active.CheckedChanged

		Timer_ModbusTcp_Fc02.Interval = NmrUD_MdTcpFc02SamplingSec.Value * 1000

		If CkBox_MdTcpFc02Active.Checked = True Then

			CkBox_MdTcpFc02Active.BackColor = Color.Yellow

			CkBox_MdTcpFc02Log.Checked = False : CkBox_MdTcpFc02Log.BackColor = Color.Silver

			'---FC02 record---
			ModbusTCP_FC02_Record_times = NmrUD_MdTcpFc02RecordTimes.Text
			If ModbusTCP_FC02_Record_times >= 900 Then
				ModbusTCP_FC02_Record_times = 900
				NmrUD_MdTcpFc02RecordTimes.Text = 900
			End If

			ModbusTCP_FC02_Record_times_Currently = 0
			call Btn_MdTcpFc02ClearDgv_Click(sender, e)

			Timer_ModbusTcp_Fc02.Enabled = True

		Else

			Timer_ModbusTcp_Fc02.Enabled = False
			CkBox_MdTcpFc02Active.BackColor = Color.Silver

		End If

	End Sub
	''' <summary>
	''' Log mode for function code 2, with the 30-poll cap and the same order of steps as the FC03
	''' Log handler.
	''' </summary>
	Private Sub CkBox_MdTcpFc02Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02Log.CheckedChanged

		Timer_ModbusTcp_Fc02.Interval = NmrUD_MdTcpFc02SamplingSec.Value * 1000

		If CkBox_MdTcpFc02Log.Checked = True Then

			CkBox_MdTcpFc02Log.BackColor = Color.Yellow

			CkBox_MdTcpFc02Active.Checked = False : CkBox_MdTcpFc02Active.BackColor = Color.Silver

			'---FC02 record---
			ModbusTCP_FC02_Record_times = NmrUD_MdTcpFc02RecordTimes.Text
			If ModbusTCP_FC02_Record_times >= 30 Then ModbusTCP_FC02_Record_times = 30 : NmrUD_MdTcpFc02RecordTimes.Text = 30

			ModbusTCP_FC02_Record_times_Currently = 0
			call Btn_MdTcpFc02ClearDgv_Click(sender, e)

			Timer_ModbusTcp_Fc02.Enabled = True

		Else

			Timer_ModbusTcp_Fc02.Enabled = False
			CkBox_MdTcpFc02Log.BackColor = Color.Silver

		End If

	End Sub

	' CSV save, as in Form_88/Form_05: "TCP_FC0x_yyyyMMdd_HHmmss.csv" in the current directory.
	Private Sub Btn_MdTcpFc01SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01SaveCsv.Click
		SaveDgvCsv(Dgv_MdTcpFc01, "TCP_FC01_", Txt_MdTcpFc01SaveFileName, ModbusTCP_FC01_Record_times_Currently)
	End Sub
	Private Sub Btn_MdTcpFc02SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02SaveCsv.Click
		SaveDgvCsv(Dgv_MdTcpFc02, "TCP_FC02_", Txt_MdTcpFc02SaveFileName, ModbusTCP_FC02_Record_times_Currently)
	End Sub
	Private Sub Btn_MdTcpFc03SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03SaveCsv.Click
		SaveDgvCsv(Dgv_MdTcpFc03, "TCP_FC03_", Txt_MdTcpFc03SaveFileName, ModbusTCP_FC03_Record_times_Currently)
	End Sub
	Private Sub Btn_MdTcpFc04SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04SaveCsv.Click
		SaveDgvCsv(Dgv_MdTcpFc04, "TCP_FC04_", Txt_MdTcpFc04SaveFileName, ModbusTCP_FC04_Record_times_Currently)
	End Sub
	''' <summary>
	''' The file name is the prefix plus a yyyyMMdd_HHmmss timestamp. The array has
	''' recordTimesCurrently + DataGridRow_show + 1 slots, enough for the header line and every grid
	''' row; slots left unset join as empty lines.
	''' </summary>
	Private Sub SaveDgvCsv(dgv As DataGridView, prefix As String, fileNameBox As TextBox, recordTimesCurrently As Integer)
		Try
			Dim fileName = prefix & Format(Now, "yyyyMMdd_HHmmss") & ".csv"
			fileNameBox.Text = fileName
			Dim lines(recordTimesCurrently + DataGridRow_show) As String
			lines(0) = dgv.TopLeftHeaderCell.Value & ","
			For i = 0 To dgv.Columns.Count - 1
				lines(0) = lines(0) & dgv.Columns(i).HeaderText & ","
			Next
			' Line j holds grid row j-1, that is its header cell (the poll number) and then
			' columns 0 to Count-2. The loop runs to Rows.Count - 1, so the last grid row is not
			' written.
			For j = 1 To dgv.Rows.Count - 1
				lines(j) = dgv.Rows(j - 1).HeaderCell.Value & ","
				For i = 0 To dgv.Columns.Count - 1 - 1
					lines(j) = lines(j) & dgv.Item(i, j - 1).Value & ","
				Next
			Next
			' Lines are joined with CRLF, and a closing CRLF is added.
			Form_05_ModbusTcp01.SaveUtf8WithBom(fileName, String.Join(vbCrLf, lines) & vbCrLf)
			fileNameBox.Text = fileName & "     存檔完成"
		Catch ex As Exception
			MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	''' <summary>
	''' Clearing on MouseDown empties the name box before Click writes the new name.
	''' </summary>
	Private Sub Btn_MdTcpFc01SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc01SaveCsv.MouseDown
		Txt_MdTcpFc01SaveFileName.Clear()
	End Sub
	Private Sub Btn_MdTcpFc02SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc02SaveCsv.MouseDown
		Txt_MdTcpFc02SaveFileName.Clear()
	End Sub
	Private Sub Btn_MdTcpFc03SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc03SaveCsv.MouseDown
		Txt_MdTcpFc03SaveFileName.Clear()
	End Sub
	Private Sub Btn_MdTcpFc04SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc04SaveCsv.MouseDown
		Txt_MdTcpFc04SaveFileName.Clear()
	End Sub
	''' <summary>
	''' One handler serves all four auto-save boxes. sender is typed Object, so Checked and
	''' BackColor are resolved by late binding.
	''' </summary>
	Private Sub CkBox_MdTcpFcAutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01AutoSaveCsv.CheckedChanged, CkBox_MdTcpFc02AutoSaveCsv.CheckedChanged, CkBox_MdTcpFc03AutoSaveCsv.CheckedChanged, CkBox_MdTcpFc04AutoSaveCsv.CheckedChanged
		sender.BackColor = If(sender.Checked, Color.Yellow, Color.Silver)
	End Sub

End Class
