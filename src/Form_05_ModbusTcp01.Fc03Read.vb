Imports System.Threading.Thread
Imports System.Net.Sockets


Partial Public Class Form_05_ModbusTcp01
    Inherits Form


    Private Sub Btn_MdTcpFc03ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03ClearDgv.Click
        Try
            Dgv_MdTcpFc03.Visible = False

            Dgv_MdTcpFc03.Rows.Clear()
            Dgv_MdTcpFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            Dgv_MdTcpFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            Dgv_MdTcpFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            Dgv_MdTcpFc03.RowCount = 7
            Dgv_MdTcpFc03.ColumnCount = DataGridColumn_show
            Dgv_MdTcpFc03.RowHeadersWidth = Set_RowHeadersWidth
            Dgv_MdTcpFc03.Enabled = 1
            Dgv_MdTcpFc03.Rows(0).ReadOnly = 0
            Dgv_MdTcpFc03.Rows(1).ReadOnly = 1
            Dgv_MdTcpFc03.Rows(2).ReadOnly = 1

            Dgv_MdTcpFc03.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc03.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdTcpFc03.TopLeftHeaderCell.Value = "Modbus TCP"
            Dgv_MdTcpFc03.Rows(0).HeaderCell.Value = "FC 03"
            Dgv_MdTcpFc03.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdTcpFc03.Columns(1).Frozen = True
            Dgv_MdTcpFc03.Rows(0).Frozen = True

            ModbusTCP_FC03_Record_times_Currently = 0
            Lbl_MdTcpFc03RecordTimesCurrently.Text = "目前次數:　"


            Dgv_MdTcpFc03.Columns(0).HeaderText = " PELLATIX "
            Dgv_MdTcpFc03.Columns(1).HeaderText = " Data Log "

            For i = 0 To (DataGridColumn_show - 3)
                If i >= 2 Then
                    Dgv_MdTcpFc03.Columns(i).HeaderText = "H " & (NmrUD_MdTcpFc03Address.Value - 2 + i)
                End If
                Dgv_MdTcpFc03.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc03(i, 0).Style.BackColor = Color.Aqua
            Next i

            For i = 0 To 15
                Dgv_MdTcpFc03(i + 2, 0).Value = input_title_Fc03(i)
            Next

            Dgv_MdTcpFc03(0, 0).Value = "      Date       "
            Dgv_MdTcpFc03(1, 0).Value = "       Time       "


            If CkBox_MdTcpFc03Log.Checked = 0 Then
                Dgv_MdTcpFc03(1, 2).Value = "HEX 4"
                Dgv_MdTcpFc03(1, 3).Value = "HEX 8 H-L"
                Dgv_MdTcpFc03(1, 4).Value = "DEC 2 word"

                Dgv_MdTcpFc03(1, 5).Value = "HEX 8 L-H"
                Dgv_MdTcpFc03(1, 6).Value = "DEC 2 word"
            End If

            Dgv_MdTcpFc03.Visible = True
            Btn_MdTcpFc03straight_ClearDgv()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Btn_MdTcpFc03ClearDgv_Click ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdTcpFc03straight_ClearDgv()
        Try

            Dgv_MdTcpFc03_straight.Visible = False
            Dgv_MdTcpFc03_straight.Rows.Clear()
            Dgv_MdTcpFc03_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc03_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            Dgv_MdTcpFc03_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            Dgv_MdTcpFc03_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText

            Dgv_MdTcpFc03_straight.RowCount = 20
            Dgv_MdTcpFc03_straight.ColumnCount = 7
            Dgv_MdTcpFc03_straight.RowHeadersWidth = 135
            Dgv_MdTcpFc03_straight.Enabled = 1
            Dgv_MdTcpFc03_straight.Rows(0).ReadOnly = 0
            Dgv_MdTcpFc03_straight.Rows(1).ReadOnly = 1
            Dgv_MdTcpFc03_straight.Rows(2).ReadOnly = 1

            Dgv_MdTcpFc03_straight.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc03_straight.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdTcpFc03_straight.TopLeftHeaderCell.Value = "Modbus TCP"
            Dgv_MdTcpFc03_straight.Rows(0).HeaderCell.Value = "FC 03"
            Dgv_MdTcpFc03_straight.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdTcpFc03_straight.Columns(1).Frozen = True
            Dgv_MdTcpFc03_straight.Rows(0).Frozen = True

            For i = 1 To DataGridRow_show - 1
                Dgv_MdTcpFc03_straight.Rows(i).HeaderCell.Value = CStr(NmrUD_MdTcpFc03Address.Value - 2 + i)
            Next

            Dgv_MdTcpFc03_straight.Columns(0).HeaderText = ""
            Dgv_MdTcpFc03_straight.Columns(1).HeaderText = ""

            For i = 0 To 6
                Dgv_MdTcpFc03_straight.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc03_straight(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_MdTcpFc03_straight(0, 0).Value = ""
            Dgv_MdTcpFc03_straight(1, 0).Value = ""
            If CkBox_MdTcpFc03Log.Checked = 0 Then
                Dgv_MdTcpFc03_straight(1, 1).Value = "  Dec 1 word"
                Dgv_MdTcpFc03_straight(2, 1).Value = "  HEX 4     "
                Dgv_MdTcpFc03_straight(3, 1).Value = "  HEX 8 H-L "
                Dgv_MdTcpFc03_straight(4, 1).Value = "  DEC 2 word"

                Dgv_MdTcpFc03_straight(5, 1).Value = "  HEX 8 L-H "
                Dgv_MdTcpFc03_straight(6, 1).Value = "  DEC 2 word"
            End If
            Dgv_MdTcpFc03_straight.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Btn_MdTcpFc03_straightClearDgv_Click ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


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
    '====================================================Btn_FC0 Read=============================================================
    Private Sub Btn_MdTcpFc03Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03Read.Click
        'tcp Read (DO NOT EDIT) 2021.03.24
        Try
            Btn_MdTcpFc03Read.Enabled = 0
            Dim U_Station, FC_Code As Byte
            Dim U_ID, Start_Address, Quantity As UInt16
            Dim senddata(), receivedata(), ReceivedFiltration() As Byte

            'tcp Read (EDIT) 2021.03.24
            U_ID = Convert.ToUInt16(NmrUD_MdTcpFc03ID.Value)
            U_Station = Convert.ToByte(NmrUD_MdTcpFc03Station.Value)
            FC_Code = 3
            Start_Address = NmrUD_MdTcpFc03Address.Text
            Quantity = NmrUD_MdTcpFc03Qty.Text
            Quantity = NmrUD_MdTcpFc03Qty.Text

            wait_time_ms = Convert.ToInt16(NmrUD_MdTcp_WaitTime.Value)

            'tcp Read (DO NOT EDIT) 2021.03.24
            senddata = ReadHoldingRegisters(U_ID, U_Station, Start_Address, FC_Code, Quantity)
            Txt_MdTcpFc03SendMSg.Text = Display_FC03(senddata)
            Write_FC03(senddata)

            Application.DoEvents()
            Sleep(CInt(wait_time_ms))
            Application.DoEvents()
            Txt_MdTcpFc03ReceiveMsg.Text = ""
            receivedata = Read_FC03()
            Dim numBd As Integer = receivedata(8)
            ReDim ReceivedFiltration(8 + numBd)
            Array.Copy(receivedata, 0, ReceivedFiltration, 0, (ReceivedFiltration.Length))

            Dim length_read As Int16 = ReceivedFiltration.Length
            Dim length_should As Int16 = 9 + Quantity * 2

            If (FC_Code = receivedata(7)) And length_read >= length_should Then
                Lbl_FC03_byte_length.Text = CStr(length_should) & " = " & CStr(length_read)
                'tcp Read (EDIT) 2021.03.24 & (DO NOT EDIT) 2021.03.24
                'append data after "Received:"
                Txt_MdTcpFc03ReceiveMsg.Text = Display_FC03(ReceivedFiltration)

                ''DataGrid Show
                ModbusTCP_FC03_Record_times_Currently += 1
                Lbl_MdTcpFc03RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC03_Record_times_Currently
                Dgv_MdTcpFc03.Visible = 0
                Dgv_MdTcpFc03_straight.Visible = 0

                Dim Dgv_MdTcpFc03_show_currently As Integer = ModbusTCP_FC03_Record_times_Currently
                Dim Dgv_MdTcpFc03_DownUp As Integer = 1
                If CkBox_MdTcpFc03Log.Checked Then
                    If RdBtn_MdTcpFc03Up.Checked Then
                        Dgv_MdTcpFc03_DownUp = 1  'InsertRow Up
                        Dgv_MdTcpFc03.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdTcpFc03Down.Checked Then
                        Dgv_MdTcpFc03_DownUp = Dgv_MdTcpFc03_show_currently  'Add Row Down
                        Dgv_MdTcpFc03.Rows.Add()
                    End If
                End If

                Dgv_MdTcpFc03.CurrentCell = Dgv_MdTcpFc03.Item(1, Dgv_MdTcpFc03_DownUp)
                Dgv_MdTcpFc03.Rows(Dgv_MdTcpFc03_DownUp).HeaderCell.Value = Convert.ToString(Dgv_MdTcpFc03_show_currently)

                Dgv_MdTcpFc03(0, Dgv_MdTcpFc03_DownUp).Value = Format(Now, "d") & "  "
                Dim readTime As Date = Now
                Dim milliseconds As String = readTime.ToString("fff") ' in MilliSeconds
                Dgv_MdTcpFc03(1, Dgv_MdTcpFc03_DownUp).Value = Format(readTime, "T") & "." & milliseconds
                Dgv_MdTcpFc03_straight(1, 0).Value = Format(readTime, "T") & "." & milliseconds

                Txt_MdTcpFc03Result2.Text = ""
                Txt_MdTcpFc03Result3.Text = ""

                'tcp Read (EDIT) 2021.03.24
                Dim ii As Integer
                Dim strBINdata, strBINdata_two As String
                Dim tmpInt16 As Int16

                For ii = 1 To Quantity
                    strBINdata = Mid(Txt_MdTcpFc03ReceiveMsg.Text, (ii - 1) * 4 + 19, 4)
                    Txt_MdTcpFc03Result2.Text = Txt_MdTcpFc03Result2.Text & strBINdata & vbCrLf 'shift data into hex fmt & print
                    tmpInt16 = Convert.ToInt16(strBINdata, 16)    'shift data into hex fmt
                    Txt_MdTcpFc03Result3.Text = Txt_MdTcpFc03Result3.Text & CStr(tmpInt16) & vbCrLf 'print

                    strBINdata_two = Mid(Txt_MdTcpFc03ReceiveMsg.Text, (ii - 1) * 4 + 19, 4)
                    Dgv_MdTcpFc03(ii + 1, Dgv_MdTcpFc03_DownUp).Value = Convert.ToInt16(strBINdata_two, 16)

                    If CkBox_MdTcpFc03Log.Checked = 0 Then
                        Dgv_MdTcpFc03(ii + 1, 2).Value = String.Format("{0:X4}", Dgv_MdTcpFc03(ii + 1, 1).Value) 'HEX 4
                        Dgv_MdTcpFc03_straight(Dgv_MdTcpFc03_DownUp, ii + 1).Value = Convert.ToInt16(strBINdata_two, 16)
                        Dgv_MdTcpFc03_straight(2, ii + 1).Value = String.Format("{0:X4}", Dgv_MdTcpFc03_straight(1, ii + 1).Value) 'HEX 4

                    End If
                Next
                'tcp Read (EDIT) 2021.03.24 & (DO NOT EDIT) 2021.03.24
                For ii = 1 To 16
                    Dgv_MdTcpFc03.Columns(ii + 1).HeaderText = "H " & (Start_Address + ii - 1)
                    Dgv_MdTcpFc03_straight.Rows(ii + 1).HeaderCell.Value = "H " & (Start_Address + ii - 1)

                Next

                If CkBox_MdTcpFc03Log.Checked = 0 Then
                    Dim jj As Integer
                    If Quantity Mod 2 = 1 Then
                        Dgv_MdTcpFc03(Quantity + 2, 2).Value = ""
                        Dgv_MdTcpFc03_straight(2, Quantity + 2).Value = ""
                    End If
                    For ii = 1 To Quantity Step 2
                        jj = ii - 1
                        Dgv_MdTcpFc03(jj + 2, 3).Value = Dgv_MdTcpFc03(jj + 3, 2).Value & Dgv_MdTcpFc03(jj + 2, 2).Value 'HEX 8 H-L
                        Dgv_MdTcpFc03(jj + 2, 4).Value = Convert.ToInt32(Dgv_MdTcpFc03(jj + 2, 3).Value, 16)
                        '===
                        Dgv_MdTcpFc03(jj + 2, 5).Value = Dgv_MdTcpFc03(jj + 2, 2).Value & Dgv_MdTcpFc03(jj + 3, 2).Value 'HEX 8 L-H
                        Dgv_MdTcpFc03(jj + 2, 6).Value = Convert.ToInt32(Dgv_MdTcpFc03(jj + 2, 5).Value, 16)
                        '===
                        'straight
                        Dgv_MdTcpFc03_straight(3, jj + 2).Value = Dgv_MdTcpFc03_straight(2, jj + 3).Value & Dgv_MdTcpFc03_straight(2, jj + 2).Value 'HEX 8 H-L
                        Dgv_MdTcpFc03_straight(4, jj + 2).Value = Convert.ToInt32(Dgv_MdTcpFc03_straight(3, jj + 2).Value, 16)
                        '===
                        Dgv_MdTcpFc03_straight(5, jj + 2).Value = Dgv_MdTcpFc03_straight(2, jj + 2).Value & Dgv_MdTcpFc03_straight(2, jj + 3).Value 'HEX 8 L-H
                        Dgv_MdTcpFc03_straight(6, jj + 2).Value = Convert.ToInt32(Dgv_MdTcpFc03_straight(5, jj + 2).Value, 16)
                    Next
                    Dgv_MdTcpFc03(1, 2).Value = "HEX 4"
                    Dgv_MdTcpFc03(1, 3).Value = "HEX 8 H-L"
                    Dgv_MdTcpFc03(1, 4).Value = "DEC 2 word"
                    Dgv_MdTcpFc03(1, 5).Value = "HEX 8 L-H"
                    Dgv_MdTcpFc03(1, 6).Value = "DEC 2 word"

                End If

                For ii = Quantity + 2 To 18
                    Dgv_MdTcpFc03(ii, Dgv_MdTcpFc03_DownUp).Value = ""
                Next

                Dgv_MdTcpFc03.Rows(Dgv_MdTcpFc03_DownUp + 1).ReadOnly = 1
                Dgv_MdTcpFc03.Rows(Dgv_MdTcpFc03_DownUp + 2).ReadOnly = 1
                Dgv_MdTcpFc03.Rows(Dgv_MdTcpFc03_DownUp + 3).ReadOnly = 1
                Dgv_MdTcpFc03.Rows(Dgv_MdTcpFc03_DownUp + 4).ReadOnly = 1

                Display_FC03_show()

            Else
                Lbl_FC03_byte_length.Text = CStr(length_should) & " > " & CStr(length_read)
            End If


            If CkBox_MdTcpFc03Log.Checked = 0 Then
                Dgv_MdTcpFc03.Visible = 0
                Dgv_MdTcpFc03_straight.Visible = 1
            Else
                Dgv_MdTcpFc03.Visible = 1
                Dgv_MdTcpFc03_straight.Visible = 0
            End If


            If (CkBox_MdTcpFc03Log.Checked) AndAlso (ModbusTCP_FC03_Record_times_Currently >= ModbusTCP_FC03_Record_times) AndAlso CkBox_MdTcpFc03AutoSaveCsv.Checked Then
                Btn_MdTcpFc03SaveCsv_Click(sender, e)
                ModbusTCP_FC03_Record_times_Currently = 0
                Btn_MdTcpFc03ClearDgv_Click(sender, e)
            End If


            Btn_MdTcpFc03Read.Enabled = 1

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error   Btn_MdTcpFc03Read_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc03Read.Enabled = 1
        End Try
    End Sub


    Private Sub CkBox_MdTcpFc03Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03Active.CheckedChanged
        Timer_ModbusTcp_Fc03.Interval = Convert.ToInt32(NmrUD_MdTcpFc03SamplingSec.Value * 1000)  '0.5秒=500毫秒
        If CkBox_MdTcpFc03Active.Checked Then
            CkBox_MdTcpFc03Active.BackColor = Color.Yellow
            CkBox_MdTcpFc03Log.Checked = 0
            CkBox_MdTcpFc03Log.BackColor = Color.Silver

            ModbusTCP_FC03_Record_times = CInt(NmrUD_MdTcpFc03RecordTimes.Text)
            If ModbusTCP_FC03_Record_times >= Active_time Then
                ModbusTCP_FC03_Record_times = Active_time
                NmrUD_MdTcpFc03RecordTimes.Text = Active_time
            End If

            ModbusTCP_FC03_Record_times_Currently = 0
            Btn_MdTcpFc03ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc03.Enabled = 1
        Else
            Timer_ModbusTcp_Fc03.Enabled = 0
            CkBox_MdTcpFc03Active.BackColor = Color.Silver
        End If
    End Sub

    Private Sub CkBox_MdTcpFc03Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03Log.CheckedChanged

        If CkBox_MdTcpFc03Log.Checked Then
            CkBox_MdTcpFc03Log.BackColor = Color.Yellow
            CkBox_MdTcpFc03Active.Checked = 0
            CkBox_MdTcpFc03Active.BackColor = Color.Silver

            ModbusTCP_FC03_Record_times = CInt(NmrUD_MdTcpFc03RecordTimes.Text)
            If ModbusTCP_FC03_Record_times >= Log_time Then
                ModbusTCP_FC03_Record_times = Log_time
                NmrUD_MdTcpFc03RecordTimes.Text = Log_time
            End If

            If NmrUD_MdTcpFc03SamplingSec.Value < 2 Then
                NmrUD_MdTcpFc03SamplingSec.Value = 2
            End If

            Timer_ModbusTcp_Fc03.Interval = Convert.ToInt32(NmrUD_MdTcpFc03SamplingSec.Value * 1000)  '0.5秒=500毫秒
            ModbusTCP_FC03_Record_times_Currently = 0
            Btn_MdTcpFc03ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc03.Enabled = 1
        Else
            Timer_ModbusTcp_Fc03.Enabled = 0
            CkBox_MdTcpFc03Log.BackColor = Color.Silver
        End If
    End Sub



    Private Sub CkBox_MdTcpFc02Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02Active.CheckedChanged
        Timer_ModbusTcp_Fc02.Interval = Convert.ToInt32(NmrUD_MdTcpFc02SamplingSec.Value * 1000)  '0.5秒=500毫秒
        If CkBox_MdTcpFc02Active.Checked Then
            CkBox_MdTcpFc02Active.BackColor = Color.Yellow
            CkBox_MdTcpFc02Log.Checked = 0
            CkBox_MdTcpFc02Log.BackColor = Color.Silver

            ModbusTCP_FC02_Record_times = CInt(NmrUD_MdTcpFc02RecordTimes.Text)
            If ModbusTCP_FC02_Record_times >= Active_time Then
                ModbusTCP_FC02_Record_times = Active_time
                NmrUD_MdTcpFc02RecordTimes.Text = Active_time
            End If

            ModbusTCP_FC02_Record_times_Currently = 0
            Btn_MdTcpFc02ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc02.Enabled = 1
        Else
            Timer_ModbusTcp_Fc02.Enabled = 0
            CkBox_MdTcpFc02Active.BackColor = Color.Silver
        End If
    End Sub

    Private Sub CkBox_MdTcpFc02Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02Log.CheckedChanged
        If CkBox_MdTcpFc02Log.Checked Then
            CkBox_MdTcpFc02Log.BackColor = Color.Yellow
            CkBox_MdTcpFc02Active.Checked = 0
            CkBox_MdTcpFc02Active.BackColor = Color.Silver

            ModbusTCP_FC02_Record_times = CInt(NmrUD_MdTcpFc02RecordTimes.Text)
            If ModbusTCP_FC02_Record_times >= Log_time Then
                ModbusTCP_FC02_Record_times = Log_time
                NmrUD_MdTcpFc02RecordTimes.Text = Log_time
            End If

            If NmrUD_MdTcpFc02SamplingSec.Value < 2 Then
                NmrUD_MdTcpFc02SamplingSec.Value = 2
            End If

            Timer_ModbusTcp_Fc02.Interval = Convert.ToInt32(NmrUD_MdTcpFc02SamplingSec.Value * 1000)  '0.5秒=500毫秒
            ModbusTCP_FC02_Record_times_Currently = 0
            Btn_MdTcpFc02ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc02.Enabled = 1
        Else
            Timer_ModbusTcp_Fc02.Enabled = 0
            CkBox_MdTcpFc02Log.BackColor = Color.Silver
        End If
    End Sub

    Private Sub Timer_ModbusTCP_FC01_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTCP_FC01.Tick
        If CkBox_MdTcpFc01Log.Checked Or CkBox_MdTcpFc01Active.Checked Then
            If ModbusTCP_FC01_Record_times_Currently < ModbusTCP_FC01_Record_times Then
                Btn_MdTcpFc01Read_Click(sender, e)
            Else
                Timer_ModbusTCP_FC01.Enabled = 0
                CkBox_MdTcpFc01Log.Checked = 0
                CkBox_MdTcpFc01Log.BackColor = Color.Silver
                CkBox_MdTcpFc01Active.Checked = 0
                CkBox_MdTcpFc01Active.BackColor = Color.Silver
                CkBox_MdTcpFc01AutoSaveCsv.Checked = 0
                CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
    End Sub

    '=====================modbus tcp FC02
    Private Sub Timer_ModbusTcp_Fc02_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTcp_Fc02.Tick

        If CkBox_MdTcpFc02Log.Checked Or CkBox_MdTcpFc02Active.Checked Then
            If ModbusTCP_FC02_Record_times_Currently < ModbusTCP_FC02_Record_times Then
                Btn_MdTcpFc02Read_Click(sender, e)
            Else
                Timer_ModbusTcp_Fc02.Enabled = 0
                CkBox_MdTcpFc02Log.Checked = 0
                CkBox_MdTcpFc02Log.BackColor = Color.Silver
                CkBox_MdTcpFc02Active.Checked = 0
                CkBox_MdTcpFc02Active.BackColor = Color.Silver
                CkBox_MdTcpFc02AutoSaveCsv.Checked = 0
                CkBox_MdTcpFc02AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
    End Sub


End Class
