Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

Partial Public Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs)
        Try
            Call Btn_refresh_comport_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Kept in its own Try so a failure while listing ports still lets the settings load.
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
    ''' Cancelling the close keeps this form instance alive to be shown again. The port is closed
    ''' first so it is free while the form is hidden.
    ''' </summary>
    Private Sub FormComportAllmode_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Call BtnCloseComport_Click(sender, e)
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    Private Sub Button_Exit_Click(sender As Object, e As EventArgs)

        ' End stops the process at once, so the port is closed before it.
        If RS232 IsNot Nothing AndAlso RS232.IsOpen Then
            RS232.Close()
        End If

        Me.Visible = False
        End
    End Sub


    ''' <summary>
    ''' Appends a CRC16 to a hex string. Each pair of hex digits is one byte, and the checksum goes
    ''' on low byte first, then high byte. Input must have an even number of digits and at most 200
    ''' of them, because the byte arrays only reach index 100.
    ''' </summary>
    Function Calccrc16Sum(inputargs As String) As String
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

        ' Reflected CRC16 with start value FFFF and polynomial A001, shifting one bit at a time
        ' for each input byte.
        For Y = 1 To i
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

        ' Splits the 16-bit result into two bytes, handling bit 15 apart and putting it back as
        ' bit 7 of the high byte.
        If XorArg > 32768 Then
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

        Str(i + 1) = ShStr1
        Str(i + 2) = ShStr3

        Str(i + 1) = Hex(Str(i + 1))
        Str(i + 2) = Hex(Str(i + 2))

        ' Hex() gives no leading zero, so a single digit is padded to keep each byte two
        ' characters wide.
        If Len(Str(i + 1)) = 1 Then
            Str(i + 1) = "0" + Str(i + 1)
        End If

        If Len(Str(i + 2)) = 1 Then
            Str(i + 2) = "0" + Str(i + 2)
        End If


        GetTemp = Str(i + 2)
        GetPop = Str(i + 1)

        tempoutput = GetPOPStr + GetPop + GetTemp

        Calccrc16Sum = tempoutput

    End Function

    ''' <summary>
    ''' Sums the character codes of the whole text, adds 3, and keeps the low byte as two hex
    ''' digits. For example, "00" gives 30h+30h+3 = 63h, so the result is "63". The text is limited
    ''' to 100 characters whose codes fit in a byte; otherwise CByte or the array index throws.
    ''' </summary>
    Function Mitsubishi_FX_checkSum(inputargs As String) As String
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
    ''' LRC over hex pairs taken after the first character, which is dropped unread. For example,
    ''' ":010300000001" sums to 5, and 256-5 = 251 gives "FB".
    ''' </summary>
    Function Calclrc16Sum(inputargs As String) As String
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

        ' When the byte sum is a multiple of 256, 256-0 gives "100", and taking the last two
        ' digits turns it into "00".
        If Len(GetTemp) >= 3 Then
            GetTemp = Mid(GetTemp, 2, 2)
        End If

        tempoutput = GetTemp
        Calclrc16Sum = tempoutput

    End Function

    Private Sub BtnOpenComport_Click(sender As Object, e As EventArgs) Handles BtnOpenComport.Click

        Try
            ' RS232 is replaced with a new, unopened SerialPort on every click.
            Call RS232_Setup()
            mReceiveByte = 0

            If RS232.IsOpen = False Then

                RS232.Open()
                ' The encoding only affects text reads and writes. If no button is checked, the
                ' port keeps its own default.
                If rbn_ASCII.Checked = True Then RS232.Encoding = New System.Text.ASCIIEncoding
                If rbn_UTF8.Checked = True Then RS232.Encoding = New System.Text.UTF8Encoding
                If rbn_UTF32.Checked = True Then RS232.Encoding = New System.Text.UTF32Encoding
                If rbn_Unicode.Checked = True Then RS232.Encoding = New System.Text.UnicodeEncoding
                If rbn_BigEndianUnicode.Checked = True Then RS232.Encoding = System.Text.Encoding.BigEndianUnicode
                If rbn_Default.Checked = True Then RS232.Encoding = System.Text.Encoding.Default
                Call RS232_Other_Setup()

                BkWorker.WorkerSupportsCancellation = True
                ' RunWorkerAsync throws if the worker is still busy from an earlier open, and the
                ' Catch below shows that message.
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
    ''' Throws if any combo box has no selection, or if the baud or data bits text is not a number.
    ''' </summary>
    Private Sub RS232_Setup()
        Dim mcomport As String = CmbCOM.SelectedItem.ToString
        Dim mBaudRate As Integer = CmbBaud.SelectedItem.ToString
        Dim mDataBits As Integer = CmbDataBit.SelectedItem.ToString
        Dim mParity As Parity
        Dim mStopBits As StopBits

        ' The indexes must match the Parity combo order Even, Mark, None, Odd, Space. With no
        ' selection, Parity stays None.
        Select Case CmbParity.SelectedIndex
            Case 0 : mParity = Parity.Even
            Case 1 : mParity = Parity.Mark
            Case 2 : mParity = Parity.None
            Case 3 : mParity = Parity.Odd
            Case 4 : mParity = Parity.Space
        End Select

        ' SerialPort rejects StopBits.None with ArgumentOutOfRangeException, and None is also the
        ' value left when nothing is selected.
        Select Case CmbStopBit.SelectedIndex
            Case 0 : mStopBits = StopBits.None
            Case 1 : mStopBits = StopBits.One
            Case 2 : mStopBits = StopBits.OnePointFive
            Case 3 : mStopBits = StopBits.Two
        End Select

        '建立新的comport物件，並給予所需設定

        RS232 = New SerialPort(mcomport, mBaudRate, mParity, mDataBits, mStopBits)

    End Sub


End Class
