' Serial terminal form: it builds a port from the combo settings and opens it. It then sends raw
' hex, framed text with a two-digit sum checksum, Modbus RTU frames with a CRC-16 and Modbus ASCII
' frames with an LRC, on a click or repeatedly from a timer. Receiving runs in a BackgroundWorker
' that is restarted after each pass and hands data to the UI thread, which shows it as text or as
' hex with a running byte count. The RS232 field, mReceiveByte and comBuffer2 are shared by the
' worker and the UI handlers. The port must be opened before any send; closing stops both timers,
' then the port, then the worker.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

Partial Public Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the port list first, then the combo contents. Each step has its own Try, so a failure
    ''' in one still lets the other run.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Call Btn_refresh_comport_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            '載入電腦的所有COM與設定值
            Call Initial_RS232_Setup()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Private Sub Initial_Setup()

    End Sub

    Private Sub Simple_Setup()

    End Sub

    ''' <summary>
    ''' Closing is cancelled and the form only hides, so the same instance comes back when shown
    ''' again, with its combos already filled. The port is closed first so it is free while the form
    ''' is hidden.
    ''' </summary>
    Private Sub FormComportAllmode_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call BtnCloseComport_Click(sender, e)
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    ''' <summary>
    ''' Closes the port if it is open and hides the form; End then stops the whole process.
    ''' </summary>
    Private Sub Button_Exit_Click(sender As Object, e As EventArgs)

        If RS232 IsNot Nothing AndAlso RS232.IsOpen Then
            RS232.Close()
        End If

        Me.Visible = False
        End
    End Sub


    ''' <summary>
    ''' Modbus RTU CRC-16 over hex digit pairs. The register starts at 65535 (FFFF) and each byte is
    ''' XORed in. For each of its 8 bits the register shifts right once and is XORed with 40961
    ''' (A001) when the bit shifted out was 1. The result is appended to the input as two hex pairs.
    ''' Str and C_Vlaue hold 101 entries and the CRC pairs go at i+1 and i+2, so the input can hold
    ''' at most 98 bytes.
    ''' </summary>
    Public Shared Function Calccrc16Sum(inputargs As String) As String
        Dim i As Integer
        Dim Y As Integer
        Dim W As Integer
        Dim Z As Integer
        Dim P As Integer
        Dim Q As Integer
        Dim C_Vlaue(100) As Byte
        Dim Str(100) As String
        Dim XorArg As Integer 'crc計算變數
        Dim ShStr3 As Integer '高八位
        Dim ShStr1 As Integer '低八位
        Dim GetPOPStr As String 'PopStrings
        Dim GetPop As String
        Dim GetTemp As String
        Dim tempoutput As String

        GetPOPStr = inputargs

        i = Len(GetPOPStr) / 2

        For Y = 1 To i
            Str(Y) = "&H" & Mid(GetPOPStr, Y * 2 - 1, 2)
            C_Vlaue(Y) = CByte(Str(Y))
        Next Y

        '計算CRC16

        XorArg = 65535

        For Y = 1 To i
            ' Str(Y) is a string such as "&H41"; VB's string-to-number conversion accepts the &H
            ' prefix, so the XOR uses the byte's value.
            XorArg = XorArg Xor Str(Y)

            For W = 1 To 8

                Z = XorArg And 1

                If XorArg < 0 Then
                    P = 1
                Else
                    P = 0
                    GoTo Label1
                End If
                XorArg = XorArg And 32767
Label1:
                XorArg = XorArg \ 2

                If P = 1 Then
                    XorArg = XorArg Or 16384
                End If

                If Z = 1 Then
                    XorArg = XorArg Xor 40961
                End If

            Next W

        Next Y

        ' Bit 15 is split off into Q because the 32512 (7F00) mask below keeps only bits 8 to 14
        ' of the high byte; it is put back as 128 afterwards.
        If XorArg >= 32768 Then
            Q = 1
            XorArg = XorArg And 32767
        Else
            Q = 0
        End If

        ShStr1 = XorArg And 255
        ShStr3 = (XorArg And 32512) \ 256

        If Q = 1 Then
            ShStr3 = ShStr3 Or 128
        End If

        ' Hex gives uppercase digits without padding, so a value of 5 becomes "5" and is padded to
        ' "05" below.
        Str(i + 1) = ShStr1
        Str(i + 2) = ShStr3

        Str(i + 1) = Hex(Str(i + 1))
        Str(i + 2) = Hex(Str(i + 2))

        If Len(Str(i + 1)) = 1 Then
            Str(i + 1) = "0" + Str(i + 1)
        End If

        If Len(Str(i + 2)) = 1 Then
            Str(i + 2) = "0" + Str(i + 2)
        End If


        ' The low pair comes before the high pair, the byte order in which Modbus RTU sends the
        ' CRC.
        GetTemp = Str(i + 2)
        GetPop = Str(i + 1)

        tempoutput = GetPOPStr + GetPop + GetTemp

        Calccrc16Sum = tempoutput

    End Function

    ''' <summary>
    ''' Sums the character codes of the text, adds 3 and keeps the low byte as two uppercase hex
    ''' digits. The 3 is ETX (03), so the sum covers the text and an ETX after it, as in the frame
    ''' BtnSend_Text_Click builds. For "010F604" the codes sum to 369 (171 hex); adding 3 gives 174
    ''' hex, and the result is "74".
    ''' </summary>
    Public Shared Function Mitsubishi_FX_checkSum(inputargs As String) As String
        Dim i As Integer
        Dim Y As Integer
        Dim C_Vlaue(100) As Byte
        Dim Str(100) As String
        Dim XorArg As Integer 'Sum計算變數
        Dim ShStr3 As String '高八位
        Dim ShStr1 As String '低八位
        Dim GetPOPStr As String 'PopStrings
        Dim GetPop As String
        Dim GetTemp As String
        Dim tempoutput As String

        GetPOPStr = inputargs

        i = Len(GetPOPStr)

        XorArg = 0
        For Y = 1 To i
            Str(Y) = Asc(Mid(GetPOPStr, Y, 1))
            C_Vlaue(Y) = CByte(Str(Y))
            XorArg = XorArg + C_Vlaue(Y)
        Next

        XorArg = XorArg + 3

        GetTemp = Hex(XorArg Mod 256)

        If Len(GetTemp) <= 1 Then
            GetTemp = "0" + GetTemp
        End If

        If Len(GetTemp) >= 3 Then
            GetTemp = Mid(GetTemp, 2, 2)
        End If

        tempoutput = GetTemp
        Mitsubishi_FX_checkSum = tempoutput

    End Function

    ''' <summary>
    ''' Modbus ASCII LRC: the first character, the frame's start mark, is dropped and the rest is
    ''' read as hex pairs. The result is the two's complement of the byte sum: for ":010300000014"
    ''' the bytes sum to 24 (18 hex), and the result is "E8". When the sum is a multiple of 256, 256
    ''' - 0 gives "100", and the three-character branch trims it to "00".
    ''' </summary>
    Public Shared Function Calclrc16Sum(inputargs As String) As String
        Dim i As Integer
        Dim Y As Integer
        Dim P As Integer
        Dim C_Vlaue(100) As Byte
        Dim Str(100) As String
        Dim XorArg As Integer 'Sum計算變數
        Dim ShStr3 As String '高八位
        Dim ShStr1 As String '低八位
        Dim GetPOPStr As String 'PopStrings
        Dim GetPop As String
        Dim GetTemp As String
        Dim tempoutput As String

        GetPOPStr = inputargs
        GetPOPStr = Mid(GetPOPStr, 2, Len(GetPOPStr) - 1)
        i = Len(GetPOPStr) / 2

        XorArg = 0
        For Y = 1 To i
            Str(Y) = "&H" & Mid(GetPOPStr, Y * 2 - 1, 2)
            C_Vlaue(Y) = CByte(Str(Y))
            XorArg = XorArg + C_Vlaue(Y)
        Next

        GetTemp = Hex(256 - (XorArg Mod 256))

        If Len(GetTemp) <= 1 Then
            GetTemp = "0" + GetTemp
        End If

        If Len(GetTemp) >= 3 Then
            GetTemp = Mid(GetTemp, 2, 2)
        End If

        tempoutput = GetTemp
        Calclrc16Sum = tempoutput

    End Function

    Private Sub BtnOpenComport_Click(sender As Object, e As EventArgs) Handles BtnOpenComport.Click

        Try
            ' RS232 is replaced with a new, unopened SerialPort unless the port from an earlier click is
            ' still open; that one is kept, and the check below says it is already open.
            If RS232 Is Nothing OrElse RS232.IsOpen = False Then Call RS232_Setup()
            mReceiveByte = 0

            If RS232.IsOpen = False Then

                RS232.Open()
                ' The encoding is chosen from the radio buttons after Open. It decides how text
                ' becomes bytes in the text and Modbus ASCII sends, and how ReadExisting decodes
                ' what arrives.
                If rbn_ASCII.Checked = True Then RS232.Encoding = New System.Text.ASCIIEncoding
                If rbn_UTF8.Checked = True Then RS232.Encoding = New System.Text.UTF8Encoding
                If rbn_UTF32.Checked = True Then RS232.Encoding = New System.Text.UTF32Encoding
                If rbn_Unicode.Checked = True Then RS232.Encoding = New System.Text.UnicodeEncoding
                If rbn_BigEndianUnicode.Checked = True Then RS232.Encoding = System.Text.Encoding.BigEndianUnicode
                If rbn_Default.Checked = True Then RS232.Encoding = System.Text.Encoding.Default
                Call RS232_Other_Setup()

                BkWorker.WorkerSupportsCancellation = True
                ' Starts the first receive pass; RunWorkerCompleted keeps starting the next one.
                BkWorker.RunWorkerAsync()

                TabControl_FX.Visible = True

            Else
                MsgBox(" ~~ 通訊埠開啟錯誤 或 ( 通訊埠已被開啟 ) ~~ ", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel)
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' An empty port list leaves CmbCOM with no selection, so SelectedItem.ToString throws and the
    ''' caller's Try reports it. Baud and data bits are converted from their item strings to
    ''' Integer. RS232 is tied to RS232_PinChanged by a Handles clause, so assigning a new
    ''' SerialPort moves that handler to the new object.
    ''' </summary>
    Private Sub RS232_Setup()
        Dim mcomport As String = CmbCOM.SelectedItem.ToString
        Dim mBaudRate As Integer = CmbBaud.SelectedItem.ToString
        Dim mDataBits As Integer = CmbDataBit.SelectedItem.ToString
        Dim mParity As Parity
        Dim mStopBits As StopBits

        Select Case CmbParity.SelectedIndex
            Case 0 : mParity = Parity.Even
            Case 1 : mParity = Parity.Mark
            Case 2 : mParity = Parity.None
            Case 3 : mParity = Parity.Odd
            Case 4 : mParity = Parity.Space
        End Select

        Select Case CmbStopBit.SelectedIndex
            Case 0 : mStopBits = StopBits.None
            Case 1 : mStopBits = StopBits.One
            Case 2 : mStopBits = StopBits.OnePointFive
            Case 3 : mStopBits = StopBits.Two
        End Select

        '建立新的comport物件，並給予所需設定

        RS232 = New SerialPort(mcomport, mBaudRate, mParity, mDataBits, mStopBits)

    End Sub

    ''' <summary>
    ''' Turns hex pairs ("02 41" or "0241") into bytes.
    ''' </summary>
    Friend Shared Function HexBytes(text As String) As Byte()
        ' Only spaces are removed. An odd trailing digit is dropped by the integer division, so
        ' "02 41 0" gives 02 41. Any non-hex pair makes Convert.ToByte throw.
        text = text.Replace(" ", "")
        Return Enumerable.Range(0, text.Length \ 2).Select(Function(k) Convert.ToByte(text.Substring(k * 2, 2), 16)).ToArray()
    End Function

    ''' <summary>
    ''' Form1_Load also calls this, so the list is filled on start.
    ''' </summary>
    Private Sub Btn_refresh_comport_Click(sender As Object, e As EventArgs) Handles Btn_refresh_comport.Click
        Txt_PcHaveComPort.Text = "Current ComPort" & vbCrLf
        For Each sp As String In SerialPort.GetPortNames
            Txt_PcHaveComPort.Text = Txt_PcHaveComPort.Text & sp & vbCrLf
        Next
    End Sub

    ''' <summary>
    ''' MouseDown fires before Click, so the box is emptied here and then rebuilt by the Click
    ''' handler.
    ''' </summary>
    Private Sub Btn_refresh_comport_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_refresh_comport.MouseDown
        Txt_PcHaveComPort.Clear()
    End Sub

    ''' <summary>
    ''' Parity and stop bit items stand in the index order RS232_Setup reads. The settings other
    ''' than the port are fixed (their combos are disabled): 9600, 8, Odd, One.
    ''' </summary>
    Private Sub Initial_RS232_Setup()
        ' Items are added to whatever is already there. This runs once, from Form1_Load; a second
        ' call would list every entry twice.
        CmbCOM.Items.AddRange(SerialPort.GetPortNames())
        If CmbCOM.Items.Count > 0 Then CmbCOM.SelectedIndex = 0
        CmbBaud.Items.AddRange(Split("2400 4800 9600 19200 38400 57600 115200"))
        CmbDataBit.Items.AddRange(Split("7 8"))
        CmbParity.Items.AddRange(Split("Even Mark None Odd Space"))
        CmbStopBit.Items.AddRange(Split("None One OnePointFive Two"))
        CmbBaud.SelectedItem = "9600" : CmbDataBit.SelectedItem = "8" : CmbParity.SelectedItem = "Odd" : CmbStopBit.SelectedItem = "One"
    End Sub

    ''' <summary>
    ''' The lamps show the DTR and RTS levels the new port starts with. The timers start pin polling
    ''' and the continuous-send cycle, which sends only for checked boxes.
    ''' </summary>
    Private Sub RS232_Other_Setup()
        PicDTR.Image = If(RS232.DtrEnable, PicONN.Image, PicOFFF.Image)
        PicRTS.Image = If(RS232.RtsEnable, PicONN.Image, PicOFFF.Image)
        Timer_PinDetectComportAllmode.Enabled = True
        Timer_continue_send_allmode.Enabled = True
    End Sub

    ''' <summary>
    ''' The timers stop first so that no tick writes to the port or reads its pins while it closes.
    ''' CancelAsync sets CancellationPending, which keeps RunWorkerCompleted from starting another
    ''' pass.
    ''' </summary>
    Private Sub BtnCloseComport_Click(sender As Object, e As EventArgs) Handles BtnCloseComport.Click
        If RS232 Is Nothing Then Exit Sub
        Timer_PinDetectComportAllmode.Enabled = False
        Timer_continue_send_allmode.Enabled = False
        BkWorker.CancelAsync()
        RS232.Close()
        TabControl_FX.Visible = False
    End Sub

    Private Sub BtnSend_Hex_Click(sender As Object, e As EventArgs) Handles BtnSend_Hex.Click
        Try
            ' Before the first open, RS232 is Nothing; the resulting exception is shown by the
            ' Catch.
            Dim data As Byte() = HexBytes(TxtSend_HEX.Text)
            RS232.Write(data, 0, data.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Head bytes, the text, tail bytes, then the two checksum characters of the text: STX
    ''' "010F604" ETX "74".
    ''' </summary>
    Private Sub BtnSend_Text_Click(sender As Object, e As EventArgs) Handles BtnSend_Text.Click
        Try
            ' The checksum covers the typed text only. It is shown in Txt_checksum and sent from
            ' there as two characters, encoded like the text.
            Txt_checksum.Text = Mitsubishi_FX_checkSum(TxtSend_Text.Text)
            Dim data As Byte() = HexBytes(TxtSend_Text_head.Text).Concat(RS232.Encoding.GetBytes(TxtSend_Text.Text)).Concat(HexBytes(TxtSend_Text_tail.Text)).Concat(RS232.Encoding.GetBytes(Txt_checksum.Text)).ToArray()
            RS232.Write(data, 0, data.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The CRC goes low byte first: "010300000014" gives 45 C5. The visible (contrary) pair shows
    ''' the bytes in sending order.
    ''' </summary>
    Private Sub Button_CRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_CRC_cal_allmode.Click
        Try
            Label_crc_ok_allmode.Text = Calccrc16Sum(Text_send_modbusRTU_allmode.Text)
            ' Calccrc16Sum returns the input plus four hex digits, so taking from Len-3 yields
            ' just the CRC, low pair first.
            label_crc_16_byte_allmode.Text = Mid(Label_crc_ok_allmode.Text, Len(Label_crc_ok_allmode.Text) - 3)
            Label_CRC_16_L_allmode.Text = Mid(label_crc_16_byte_allmode.Text, 1, 2)
            Label_CRC_16_H_allmode.Text = Mid(label_crc_16_byte_allmode.Text, 3, 2)
            Label_CRC_16_H_contrary_allmode.Text = Label_CRC_16_L_allmode.Text
            Label_CRC_16_L_contrary_allmode.Text = Label_CRC_16_H_allmode.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_CRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_SendModbusRTU_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusRTU_allmode.Click
        Try
            Button_CRC_cal_allmode_Click(sender, e)
            ' The whole frame, data and CRC, is turned back into bytes and written.
            Dim data As Byte() = HexBytes(Label_crc_ok_allmode.Text)
            RS232.Write(data, 0, data.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_LRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_LRC_cal_allmode.Click
        Try
            Label_num3_allmode.Text = Calclrc16Sum(TextBox_send_ModbusAscii_allmode.Text)
            Label_LRC_ok_allmode.Text = TextBox_send_ModbusAscii_allmode.Text & Label_num3_allmode.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_LRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_SendModbusAscii_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusAscii_allmode.Click
        Try
            ' Checks that the text after the start character has an even number of hex digits.
            ' When it is odd, every continuous-send box is cleared so the timer does not raise the
            ' same warning each cycle. Empty text gives a length of -1, so Mid throws and the
            ' Catch reports it.
            If Len(Mid(TextBox_send_ModbusAscii_allmode.Text, 2, Len(TextBox_send_ModbusAscii_allmode.Text) - 1)) Mod 2 = 1 Then
                CheckBox_continue_SendText_allmode.Checked = False
                CheckBox_continue_SendHEX_allmode.Checked = False
                CheckBox_continue_SendRTU_allmode.Checked = False
                CheckBox_continue_SendAscii_allmode.Checked = False
                MsgBox(" 輸入字串長度不正確, 請修改 ")
                Exit Sub
            End If
            Button_LRC_cal_allmode_Click(sender, e)
            ' Sent as text through the port's encoding, with CRLF ending the frame.
            RS232.Write(Label_LRC_ok_allmode.Text & vbCrLf)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Timer_continue_send_allmode_Tick(sender As Object, e As EventArgs) Handles Timer_continue_send_allmode.Tick
        ' One tick sends and the next only clears the highlight, so the interval is half the
        ' chosen time: with 1000 chosen, each tick is 500 ms and a send happens every 1000 ms.
        ' Reading the value on each tick lets a change take effect without restarting the timer.
        Timer_continue_send_allmode.Interval = NumericUpDown_continue_time_allmode.Value / 2
        ' The flag alternates between 1 and 2, and any value other than 1 takes the reset branch.
        ' Each send method catches its own errors, so a failing send shows a message box on every
        ' send cycle.
        If continus_flag_allmode = 1 Then
            continus_flag_allmode = 2
            If CheckBox_continue_SendText_allmode.Checked Then
                BtnSend_Text_Click(sender, e)
                CheckBox_continue_SendText_allmode.BackColor = Color.Yellow
            End If
            If CheckBox_continue_SendHEX_allmode.Checked Then
                BtnSend_Hex_Click(sender, e)
                CheckBox_continue_SendHEX_allmode.BackColor = Color.Yellow
            End If
            If CheckBox_continue_SendRTU_allmode.Checked Then
                Button_SendModbusRTU_allmode_Click(sender, e)
                CheckBox_continue_SendRTU_allmode.BackColor = Color.Yellow
            End If
            If CheckBox_continue_SendAscii_allmode.Checked Then
                Button_SendModbusAscii_allmode_Click(sender, e)
                CheckBox_continue_SendAscii_allmode.BackColor = Color.Yellow
            End If
        Else
            continus_flag_allmode = 1
            CheckBox_continue_SendText_allmode.BackColor = Color.Empty
            CheckBox_continue_SendHEX_allmode.BackColor = Color.Empty
            CheckBox_continue_SendRTU_allmode.BackColor = Color.Empty
            CheckBox_continue_SendAscii_allmode.BackColor = Color.Empty
        End If
    End Sub

    Private Sub BtnDTR_Click(sender As Object, e As EventArgs) Handles BtnDTR.Click
        Try
            ' Flips the output line and redraws its lamp from the port's new state.
            RS232.DtrEnable = Not (RS232.DtrEnable)
            PicDTR.Image = If(RS232.DtrEnable, PicONN.Image, PicOFFF.Image)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnRTS_Click(sender As Object, e As EventArgs) Handles BtnRTS.Click
        Try
            RS232.RtsEnable = Not (RS232.RtsEnable)
            PicRTS.Image = If(RS232.RtsEnable, PicONN.Image, PicOFFF.Image)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' SerialPort raises PinChanged on a secondary thread, so the lamp update is marshalled to the
    ''' UI thread with Invoke.
    ''' </summary>
    Private Sub RS232_PinChanged(sender As Object, e As SerialPinChangedEventArgs) Handles RS232.PinChanged
        Me.Invoke(New PinStateCallback(AddressOf DisplayPinState), e.EventType)
    End Sub

    ''' <summary>
    ''' Ring has no holding state, so its lamp flips on each ring (Tag keeps the state).
    ''' </summary>
    Private Sub DisplayPinState(ByVal pinState As SerialPinChange)
        Select Case pinState
            Case SerialPinChange.CDChanged : PicDCD.Image = If(RS232.CDHolding, PicONN.Image, PicOFFF.Image)
            Case SerialPinChange.CtsChanged : PicCTS.Image = If(RS232.CtsHolding, PicONN.Image, PicOFFF.Image)
            Case SerialPinChange.DsrChanged : PicDSR.Image = If(RS232.DsrHolding, PicONN.Image, PicOFFF.Image)
            Case SerialPinChange.Ring
                ' Tag starts as Nothing, which compares unequal to 1, so the first ring turns the
                ' lamp on.
                PicRI.Tag = If(PicRI.Tag = 1, 0, 1)
                PicRI.Image = If(PicRI.Tag = 1, PicONN.Image, PicOFFF.Image)
        End Select
    End Sub

    ''' <summary>
    ''' Polls the three holding lines so the lamps stay current even without a change event. Ring is
    ''' left out because it has no level to read.
    ''' </summary>
    Private Sub Timer_PinDetectComportAllmode_Tick(sender As Object, e As EventArgs) Handles Timer_PinDetectComportAllmode.Tick
        DisplayPinState(SerialPinChange.CDChanged)
        DisplayPinState(SerialPinChange.CtsChanged)
        DisplayPinState(SerialPinChange.DsrChanged)
    End Sub

    ''' <summary>
    ''' Each DoWork call is a single read pass. This handler starts the next pass while the port is
    ''' open and no cancel was asked, which forms the receive loop.
    ''' </summary>
    Private Sub BkWorker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BkWorker.RunWorkerCompleted
        If Not BkWorker.CancellationPending And RS232.IsOpen Then
            BkWorker.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' With rbn_ASCII off, data is read as decoded text and mReceiveByte counts characters. With it
    ''' on, raw bytes are read and shown as hex and as printable characters.
    ''' </summary>
    Private Sub BkWorker_DoWork(sender As Object, e As DoWorkEventArgs) Handles BkWorker.DoWork
        If rbn_ASCII.Checked = False Then
            If RS232.IsOpen Then
                Try
                    ' With nothing waiting, the pass ends at once and the completed handler starts
                    ' the next.
                    If RS232.BytesToRead = 0 Then Return
                    Dim comData As String = RS232.ReadExisting
                    ' DisplayText must run before the count is raised, because it compares the
                    ' count before this chunk to the clear limit and may reset it to 0.
                    DisplayText(comData)
                    mReceiveByte += comData.Length
                    DisplayText_2()
                Catch ex As Exception
                    MsgBox("讀取錯誤: " & ex.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, " 錯誤通知 ")
                End Try
                If BkWorker.CancellationPending Then
                    e.Cancel = True
                    Return
                End If
            End If
        Else
            UpdateFormDelegate2_allmode = New UpdateFormDelegate(AddressOf UpdateDisplay2)
            ' With nothing waiting, i is 0, the array is empty and UpdateDisplay2 only rewrites
            ' the count label. Invoke waits for UpdateDisplay2 to finish, so the next pass cannot
            ' overwrite comBuffer2 while it is being shown.
            Dim i As Integer = RS232.BytesToRead
            ReDim comBuffer2(0 To i - 1)
            RS232.Read(comBuffer2, 0, i)
            comBuffer2Count = i
            Me.Invoke(UpdateFormDelegate2_allmode)
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. Each byte raises the count; when the count passes the clear limit,
    ''' both boxes are emptied and the count restarts at 1 for that byte. For example, with a limit
    ''' of 100, byte 101 starts fresh boxes. A line break follows every tenth byte of the count.
    ''' Bytes 0-31 and 128 and above show as '.' in the text box.
    ''' </summary>
    Private Sub UpdateDisplay2()
        For ii As Integer = 0 To comBuffer2Count - 1
            mReceiveByte += 1
            If (mReceiveByte > NumericUpDown_allmode_ClearReceive_Length.Value) Then
                TxtReceiveHex.Text = ""
                TxtReceive.Text = ""
                mReceiveByte = 1
            End If
            TxtReceiveHex.Text &= Hex(comBuffer2(ii)).PadLeft(2, "0"c) & " "
            If (comBuffer2(ii) <= 31 Or comBuffer2(ii) >= 128) Then
                TxtReceive.Text &= "."
            Else
                TxtReceive.Text &= Chr(comBuffer2(ii))
            End If
            If (mReceiveByte Mod 10) = 0 Then
                TxtReceiveHex.Text &= vbNewLine
                TxtReceive.Text &= vbNewLine
            End If
        Next
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    ''' <summary>
    ''' Called from the worker thread; InvokeRequired sends the call back through Invoke to the UI
    ''' thread. The clear check uses the count from before the chunk, so a chunk is never split and
    ''' the box can end a little past the limit.
    ''' </summary>
    Private Sub DisplayText(ByVal comData As String)
        If TxtReceive.InvokeRequired Then
            Me.Invoke(New SetTextCallback(AddressOf DisplayText), comData)
        Else
            If (mReceiveByte >= (NumericUpDown_allmode_ClearReceive_Length.Value)) Then
                TxtReceive.Text = ""
                mReceiveByte = 0
                TxtReceiveHex.Text = ""
            End If
            TxtReceive.Text &= comData
        End If
    End Sub

    ''' <summary>
    ''' Same marshalling as DisplayText, for the count label the worker updates.
    ''' </summary>
    Private Sub DisplayText_2()
        If Lbl_ReceiveByte.InvokeRequired Then
            Me.Invoke(New UpdateFormDelegate(AddressOf DisplayText_2))
        Else
            Lbl_ReceiveByte.Text = mReceiveByte
        End If
    End Sub

    ''' <summary>
    ''' Resets both views and the count, so the clear limit is counted from zero again.
    ''' </summary>
    Private Sub BtnClearReceive_Click(sender As Object, e As EventArgs) Handles BtnClearReceive.Click
        TxtReceive.Text = ""
        TxtReceiveHex.Text = ""
        mReceiveByte = 0
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

End Class
