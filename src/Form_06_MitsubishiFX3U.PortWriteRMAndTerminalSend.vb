Imports System
Imports System.Drawing
Imports System.IO.Ports
Partial Public Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    Private WithEvents RS232 As SerialPort


    Delegate Sub SetTextCallback(ByVal [value] As String)
    Public Delegate Sub PinStateCallback(ByVal pinState As SerialPinChange)
    Private Delegate Sub UpdateFormDelegate()

    Private Sub Btn_FX3U_Set_Rword_Click(sender As Object, e As EventArgs) Handles Btn_FX3U_Set_Rword.Click


        Receive_kind = "RWord_Write"
        ' Stop polling and clear the receive count before sending, so the reply to this write is
        ' counted from zero.
        Timer_all_send.Enabled = False
        CheckBox_FX3UReadRWord_Active.Checked = False
        TxtReceiveHex.Text = ""
        TxtReceive.Text = ""
        TxtReceive_2.Text = ""
        mReceiveByte = 0


        'FX3U_寫入一筆或多筆資料-------------------
        Dim Pair_Start, STX_Count, Send_Length, ETX_Count, i, j, k As Integer
        Dim STX_Hex(5) As String
        Dim Send_Hex(20) As String
        Dim ETX_Hex(5) As String
        Dim CheckSum_Hex(5) As String 'CheckSum
        Dim SendBuffB() As Byte
        'Count all asc code --> and put into byte()
        Dim R_Address, Byte_Count As Integer
        Dim Value_Hex, input_Num As String


        If RdBtn_FX3USetR_1wordDec.Checked = True Then
            '位址計算
            R_Address = NmrUD_FX3USetRAddress.Value * 2 + 393216
            ' Byte count of the data: 2 for one word, 4 for two words.
            Byte_Count = 2

            '數值內容計算
            Dim Data_Focus_1 As Int16 = NmrUD_FX3USetRValue1Word.Value

            input_Num = String.Format("{0:X4}", Data_Focus_1)
            '將16進制數字使用反序

            Value_Hex = Mid(input_Num, 3, 2) + Mid(input_Num, 1, 2)
            '將16進制數字變成字串
            Txt_send_RWord.Text = "E1" + String.Format("{0:X5}", R_Address) + String.Format("{0:X2}", Byte_Count) + Value_Hex
        End If

        If RdBtn_FX3USetR_2wordDec.Checked = True Then
            '位址計算
            If NmrUD_FX3USetRAddress.Value >= 32767 Then
                NmrUD_FX3USetRAddress.Value = 32766
            End If
            R_Address = NmrUD_FX3USetRAddress.Value * 2 + 393216
            Byte_Count = 4
            '實際是16進制
            '數值內容計算
            Dim Data_Focus_2 As Int32 = NmrUD_FX3USetRValue2Word.Value
            input_Num = String.Format("{0:X8}", Data_Focus_2)
            '將16進制數字使用反序

            Value_Hex = Mid(input_Num, 7, 2) + Mid(input_Num, 5, 2) + Mid(input_Num, 3, 2) + Mid(input_Num, 1, 2)
            '將16進制數字變成字串

            Txt_send_RWord.Text = "E1" + String.Format("{0:X5}", R_Address) + String.Format("{0:X2}", Byte_Count) + Value_Hex
        End If


        ' The STX and ETX boxes hold hex text, two digits per byte.
        STX_Count = Len(Txt_FX3U_STX_RWord.Text) / 2
        Send_Length = Len(Txt_send_RWord.Text)
        ETX_Count = Len(Txt_FX3U_ETX_RWord.Text) / 2
        ' Frame layout is STX bytes, then the command text, then ETX bytes, then the checksum
        ' characters. ReDim takes an upper bound, so the length is STX_Count + Send_Length +
        ' ETX_Count + 2, which leaves exactly two slots for the checksum text.
        ReDim SendBuffB(STX_Count + ETX_Count + Send_Length - 1 + 2)
        If STX_Count >= 1 Then
            ' STX_Hex and ETX_Hex stop at index 5, so STX and ETX may hold at most 5 bytes
            ' each. Send_Hex stops at 20, so the command is limited to 20 characters; an E1 frame
            ' is 13 or 17.
            For i = 1 To STX_Count
                Pair_Start = i * 2 - 1
                STX_Hex(i) = "&H" + Mid(Txt_FX3U_STX_RWord.Text, Pair_Start, 2)
                ' Assigning the "&Hxx" string to a Byte uses VB's string-to-number conversion, so
                ' "&H02" stores 2.
                SendBuffB(i - 1) = STX_Hex(i)
            Next i
        End If
        For i = 1 To Send_Length
            ' Command characters go out as their ASCII codes, so "E1" is sent as &H45, &H31.
            Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_send_RWord.Text, i, 1)))
            SendBuffB(i + STX_Count - 1) = Send_Hex(i)
        Next i
        If ETX_Count >= 1 Then
            For i = 1 To ETX_Count
                Pair_Start = i * 2 - 1
                ETX_Hex(i) = "&H" + Mid(Txt_FX3U_ETX_RWord.Text, Pair_Start, 2)
                SendBuffB(i + STX_Count + Send_Length - 1) = ETX_Hex(i)
            Next i
        End If
        'Count all asc code --> and put into byte()
        Txt_FX3U_CheckSum_RWord.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_RWord.Text)

        ' The checksum covers only the command text, not STX or ETX. A checksum longer than two
        ' characters would index past SendBuffB.
        For i = 1 To Len(Txt_FX3U_CheckSum_RWord.Text)
            CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3U_CheckSum_RWord.Text, i, 1)))
            SendBuffB(i + STX_Count + Send_Length - 1 + ETX_Count) = CheckSum_Hex(i)
        Next i

        ' The receive timer starts only after the whole frame has been written.
        RS232.Write(SendBuffB, 0, SendBuffB.Length)
        Timer_all_Receive.Enabled = True
    End Sub

    Private Sub NmrUD_FX_Address_DD_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_FX3UReadD_Address.ValueChanged
        Dim Now_Select As Integer
        Now_Select = NmrUD_FX3UReadD_Address.Value

        Dim i As Integer
        ' Rows 1 to 30 are filled and row 0 is left alone, so the grid needs at least 31 rows and
        ' 6 columns. Str adds a leading space, giving "D  5".
        For i = 0 To 29
            Dgv_FX3UReadD.Item(1, i + 1).Value = "D " + Str(i + Now_Select)
            Dgv_FX3UReadD.Item(2, i + 1).Value = ""
            Dgv_FX3UReadD.Item(3, i + 1).Value = ""
            Dgv_FX3UReadD.Item(4, i + 1).Value = ""
            Dgv_FX3UReadD.Item(5, i + 1).Value = ""
        Next
    End Sub

    Private Sub Btn_FX3U_SetM_ON_Click(sender As Object, e As EventArgs) Handles Btn_FX3U_SetM_ON.Click
        M_ON_OFF = True
        Set_M()
    End Sub

    Private Sub Btn_FX3U_SetM_OFF_Click(sender As Object, e As EventArgs) Handles Btn_FX3U_SetM_OFF.Click
        M_ON_OFF = False
        Set_M()
    End Sub

    Private Sub Set_M()
        Txt_FX3UReadM_send.Text = ""
        Txt_FX3UReadM_Receive.Text = ""
        Txt_FX3UReadM_Receive2.Text = ""
        Receive_kind = "M_Write"
        Timer_all_send.Enabled = False
        CheckBox_FX3UReadM_Active.Checked = False
        TxtReceiveHex.Text = ""
        TxtReceive.Text = ""
        TxtReceive_2.Text = ""
        mReceiveByte = 0

        Dim Pair_Start, STX_Count, Send_Length, ETX_Count, i, j, k As Integer
        Dim STX_Hex(5) As String
        Dim Send_Hex(20) As String
        Dim ETX_Hex(5) As String
        Dim CheckSum_Hex(5) As String 'CheckSum
        Dim SendBuffB() As Byte
        'Count all asc code --> and put into byte()
        Dim temp As Integer
        ' For example, M100 gives 16484 = &H4064, which is sent low byte first as "6440", making
        ' "E76440".
        temp = NmrUD_FX3USetMAddress.Value + 16384

        Dim temp_Hex_raw As String
        Dim temp_Hex As String
        temp_Hex_raw = String.Format("{0:X4}", temp)
        temp_Hex = Mid(temp_Hex_raw, 3, 2) + Mid(temp_Hex_raw, 1, 2)

        ' E7 switches the relay on and E8 switches it off.
        If M_ON_OFF = True Then
            Txt_FX3UReadM_send.Text = "E7" + temp_Hex
        End If

        If M_ON_OFF = False Then
            Txt_FX3UReadM_send.Text = "E8" + temp_Hex
        End If

        STX_Count = Len(Txt_FX3UReadM_STX.Text) / 2
        Send_Length = Len(Txt_FX3UReadM_send.Text)
        ETX_Count = Len(Txt_FX3UReadM_ETX.Text) / 2
        ' This uses the same frame layout and size rule as the register write, with a 6-character
        ' command.
        ReDim SendBuffB(STX_Count + ETX_Count + Send_Length - 1 + 2)
        If STX_Count >= 1 Then
            For i = 1 To STX_Count
                Pair_Start = i * 2 - 1
                STX_Hex(i) = "&H" + Mid(Txt_FX3UReadM_STX.Text, Pair_Start, 2)
                SendBuffB(i - 1) = STX_Hex(i)
            Next i
        End If
        For i = 1 To Send_Length
            Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadM_send.Text, i, 1)))
            SendBuffB(i + STX_Count - 1) = Send_Hex(i)
        Next i
        If ETX_Count >= 1 Then
            For i = 1 To ETX_Count
                Pair_Start = i * 2 - 1
                ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadM_ETX.Text, Pair_Start, 2)
                SendBuffB(i + STX_Count + Send_Length - 1) = ETX_Hex(i)
            Next i
        End If
        'Count all asc code --> and put into byte()
        Txt_FX3UReadM_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadM_send.Text)

        For i = 1 To Len(Txt_FX3UReadM_CheckSum.Text)
            CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadM_CheckSum.Text, i, 1)))
            SendBuffB(i + STX_Count + Send_Length - 1 + ETX_Count) = CheckSum_Hex(i)
        Next i

        RS232.Write(SendBuffB, 0, SendBuffB.Length)
        Timer_all_Receive.Enabled = True
    End Sub

    Private Sub RdBtn_FX3USetD_1wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_FX3USetD_1wordDec.CheckedChanged
        If RdBtn_FX3USetD_1wordDec.Checked = True Then
            NmrUD_FX3USetDValue1Word.Visible = True
            NmrUD_FX3USetDValue2Word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_FX3USetD_2wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_FX3USetD_2wordDec.CheckedChanged
        If RdBtn_FX3USetD_2wordDec.Checked = True Then
            NmrUD_FX3USetDValue1Word.Visible = False
            NmrUD_FX3USetDValue2Word.Visible = True
        End If

    End Sub

    Private Sub RdBtn_FX3USetR_1wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_FX3USetR_1wordDec.CheckedChanged
        If RdBtn_FX3USetR_1wordDec.Checked = True Then
            NmrUD_FX3USetRValue1Word.Visible = True
            NmrUD_FX3USetRValue2Word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_FX3USetR_2wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_FX3USetR_2wordDec.CheckedChanged
        If RdBtn_FX3USetR_2wordDec.Checked = True Then
            NmrUD_FX3USetRValue1Word.Visible = False
            NmrUD_FX3USetRValue2Word.Visible = True
        End If
    End Sub

    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem

        '指定控件
        Dim ctl As TabPage
        ctl = TabControl1.TabPages(e.Index)

        '獲取當前坐標
        Dim sTabRect As Rectangle
        sTabRect = TabControl1.GetTabRect(e.Index)

        Dim sBackBrush As SolidBrush = New SolidBrush(Color.LightGray)
        Dim sForeBrush As SolidBrush = New SolidBrush(Color.Black)
        Dim sf As StringFormat = New StringFormat()

        '設置文本對齊方式，這樣文本會在Tab中心打印
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        '如果分頁被選中
        If ((e.State And DrawItemState.Selected) <> 0) Then
            '設置Tab背景為黃色，同時文本為黑色,並增加邊距為2
            sBackBrush.Color = Color.Yellow
            sForeBrush.Color = Color.Black
            ' The selected tab is drawn 2 pixels larger on every side.
            sTabRect.Inflate(2, 2)
        End If
        '如果是左或者右,則需要對坐標作些改變來使Tab的文本可見
        If ((TabControl1.Alignment = TabAlignment.Left) Or (TabControl1.Alignment = TabAlignment.Right)) Then
            Dim angle As Single = 90
            ' Left-side tabs are turned 270 degrees and right-side tabs 90 degrees, so the text
            ' reads along the tab.
            If TabControl1.Alignment = TabAlignment.Left Then
                angle = 270

            End If
            '這裡計算中心點
            Dim pf As PointF = New PointF(sTabRect.Left + sTabRect.Width \ 2, sTabRect.Top + sTabRect.Height \ 2)
            e.Graphics.TranslateTransform(pf.X, pf.Y)
            e.Graphics.RotateTransform(angle)
            ' After a quarter turn, width and height swap, and the rectangle is centred on the new
            ' origin.
            sTabRect = New Rectangle(0 - sTabRect.Height \ 2, 0 - sTabRect.Width \ 2, _
                 sTabRect.Height, sTabRect.Width)
        End If

        '填充背景
        e.Graphics.FillRectangle(sBackBrush, sTabRect)
        '繪製文本
        e.Graphics.DrawString(ctl.Text, e.Font, sForeBrush, sTabRect, sf)
        '重新設置轉換，為了下個標簽
        e.Graphics.ResetTransform()
        '資源回收
        sBackBrush.Dispose()
        sForeBrush.Dispose()
        sf.Dispose()

    End Sub

    Private Sub Form_06_MitsubishiFX3U_Load(sender As Object, e As EventArgs) Handles Me.Load
        Btn_refresh_comport_Click(sender, e)
        Initial_RS232_Setup()
        Btn_FX3UReadXX_ClearDgv_Click(sender, e)
        Btn_FXReadYY_ClearDgv_Click(sender, e)
        Btn_FXReadTT_ClearDgv_Click(sender, e)
        Btn_FXReadMM_ClearDgv_Click(sender, e)
        Btn_FXReadCC_ClearDgv_Click(sender, e)
        Btn_FXReadSM_ClearDgv_Click(sender, e)
        Btn_FXReadTEV_ClearDgv_Click(sender, e)
        Btn_FXReadCEV_ClearDgv_Click(sender, e)
        Btn_FXReadCCEV_ClearDgv_Click(sender, e)
        Btn_FXReadSpecialD_ClearDgv_Click(sender, e)
        Btn_FXReadDD_ClearDgv_Click(sender, e)
        Btn_FXReadRWord_ClearDgv_Click(sender, e)
    End Sub

    ' The setting combos are hidden and disabled: the FX programming port runs 9600, 7, Even, One.
    Private Sub Initial_RS232_Setup()
        CmbCOM.Items.AddRange(SerialPort.GetPortNames())
        If CmbCOM.Items.Count > 0 Then CmbCOM.SelectedIndex = 0
        CmbBaud.Items.AddRange({"9600", "19200", "38400", "57600", "115200"})
        CmbDataBit.Items.AddRange({"7", "8"})
        CmbParity.Items.AddRange({"Even", "Mark", "None", "Odd", "Space"})
        CmbStopBit.Items.AddRange({"None", "One", "OnePointFive", "Two"})
        CmbBaud.SelectedIndex = 0 : CmbDataBit.SelectedIndex = 0 : CmbParity.SelectedIndex = 0 : CmbStopBit.SelectedIndex = 1
    End Sub

    Private Sub BtnOpenComport_Click(sender As Object, e As EventArgs) Handles BtnOpenComport.Click
        Try
            If RS232 Is Nothing OrElse RS232.IsOpen = False Then RS232 = New SerialPort(CmbCOM.SelectedItem.ToString, CmbBaud.SelectedItem, [Enum].Parse(GetType(Parity), CmbParity.SelectedItem), CmbDataBit.SelectedItem, [Enum].Parse(GetType(StopBits), CmbStopBit.SelectedItem))
            mReceiveByte = 0
            RS232.Open()
            If rbn_ASCII.Checked = True Then RS232.Encoding = New System.Text.ASCIIEncoding
            If rbn_UTF8.Checked = True Then RS232.Encoding = New System.Text.UTF8Encoding
            If rbn_UTF32.Checked = True Then RS232.Encoding = New System.Text.UTF32Encoding
            If rbn_Unicode.Checked = True Then RS232.Encoding = New System.Text.UnicodeEncoding
            If rbn_BigEndianUnicode.Checked = True Then RS232.Encoding = System.Text.Encoding.BigEndianUnicode
            If rbn_Default.Checked = True Then RS232.Encoding = System.Text.Encoding.Default
            BkWorker.WorkerSupportsCancellation = True
            BkWorker.RunWorkerAsync()
            Timer_PinDetectComportAllmode.Enabled = True
            Timer_continue_send_allmode.Enabled = True
            TabControl1.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnCloseComport_Click(sender As Object, e As EventArgs) Handles BtnCloseComport.Click
        TabControl_FX_SelectedIndexChanged(sender, e)
        Timer_PinDetectComportAllmode.Enabled = False
        Timer_continue_send_allmode.Enabled = False
        If BkWorker.IsBusy Then BkWorker.CancelAsync()
        If RS232 IsNot Nothing Then RS232.Close()
        TabControl1.Visible = False
    End Sub

    Private Sub Form_06_MitsubishiFX3U_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call BtnCloseComport_Click(sender, e)
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    Private Sub BtnSend_Text_Click(sender As Object, e As EventArgs) Handles BtnSend_Text.Click
        Try
            Txt_checksum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(TxtSend_Text.Text)
            Dim SendBuff() As Byte = Form_21_PanasonicPlc.HexBytes(TxtSend_Text_head.Text).Concat(RS232.Encoding.GetBytes(TxtSend_Text.Text)).Concat(Form_21_PanasonicPlc.HexBytes(TxtSend_Text_tail.Text)).Concat(RS232.Encoding.GetBytes(Txt_checksum.Text)).ToArray()
            RS232.Write(SendBuff, 0, SendBuff.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnSend_Hex_Click(sender As Object, e As EventArgs) Handles BtnSend_Hex.Click
        Try
            Dim SendBuff() As Byte = Form_21_PanasonicPlc.HexBytes(TxtSend_HEX.Text)
            RS232.Write(SendBuff, 0, SendBuff.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_SendModbusRTU_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusRTU_allmode.Click
        Try
            Button_CRC_cal_allmode_Click(sender, e)
            Dim SendBuff() As Byte = Form_21_PanasonicPlc.HexBytes(Label_crc_ok_allmode.Text)
            RS232.Write(SendBuff, 0, SendBuff.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Calccrc16Sum returns the input with the CRC appended low byte first.
    Private Sub Button_CRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_CRC_cal_allmode.Click
        Try
            Label_crc_ok_allmode.Text = Form_21_PanasonicPlc.Calccrc16Sum(Text_send_modbusRTU_allmode.Text)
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

    Private Sub Button_LRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_LRC_cal_allmode.Click
        Try
            Label_num3_allmode.Text = Form_21_PanasonicPlc.Calclrc16Sum(TextBox_send_ModbusAscii_allmode.Text)
            Label_LRC_ok_allmode.Text = TextBox_send_ModbusAscii_allmode.Text & Label_num3_allmode.Text
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Timer_PinDetectComportAllmode_Tick(sender As Object, e As EventArgs) Handles Timer_PinDetectComportAllmode.Tick
        DisplayPinState(SerialPinChange.CtsChanged)
        DisplayPinState(SerialPinChange.DsrChanged)
        DisplayPinState(SerialPinChange.CDChanged)
    End Sub

End Class
