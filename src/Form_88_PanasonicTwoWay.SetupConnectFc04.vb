' Modbus TCP client screen for a two-way view. On load it sizes the shared 256-byte send and
' receive buffers, binds 384 designer buttons into the Btn array and labels them, and hides every
' function panel except FC02 and FC05. The connect button pings the address and opens a fresh IPv4
' TCP socket in mSocket. It then clears the grids and starts Timer_ShowCoil. The FC04 read button
' builds a 12-byte request, hands it to Write_FC15, and decodes the reply into text boxes and the
' grid. Connect must succeed before any read, because Read and Read_FC01 both receive on mSocket.
Imports System.Net
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

#Region "Modbus 功能"

    ''' <summary>
    ''' Runs once when the form first loads; closing only hides the form, so showing it again does
    ''' not repeat this setup. Any exception from the steps below is shown in a message box, and the
    ''' form stays open with whatever setup finished before it.
    ''' </summary>
    Private Sub FormPanasonicTwoWay_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' ReDim with an upper bound of 255 gives 256 elements, 0 to 255, which matches the
            ' 256-byte socket buffers set in Connect.
            ReDim buffSend(255)
            ReDim buffRecei(255)

            ' Button binding and labelling has to come before Twoway_Setup and before any code
            ' that indexes Btn, or those entries would still be Nothing.
            Call Initial_Setup()

            Call Twoway_Setup()

            TabPageTcpFc02.Focus()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks the captions of the FC07 and FC09 to FC14 tabs and names the FC08 tab. It then fills
    ''' Btn(1) to Btn(384) from the designer buttons so that later code can address them by number.
    ''' </summary>
    Private Sub Initial_Setup()

        TabPageTcpFc07.Text = ""
        TabPageTcpFc08.Text = "08  Diagnostics  "
        TabPageTcpFc09.Text = ""
        TabPageTcpFc10.Text = ""
        TabPageTcpFc11.Text = ""
        TabPageTcpFc12.Text = ""
        TabPageTcpFc13.Text = ""
        TabPageTcpFc14.Text = ""

        '============================================================
        '設定 Button[1] ~ Button[384]
        Btn(1) = Button1
        ' The index matches the button's number, so Btn(n) is always Buttonn; code that loops over
        ' Btn depends on that mapping.
        Btn(1) = Button1
        Btn(2) = Button2
        Btn(3) = Button3
        Btn(4) = Button4
        Btn(5) = Button5
        Btn(6) = Button6
        Btn(7) = Button7
        Btn(8) = Button8
        Btn(9) = Button9
        Btn(10) = Button10
        Btn(11) = Button11
        Btn(12) = Button12
        Btn(13) = Button13
        Btn(14) = Button14
        Btn(15) = Button15
        Btn(16) = Button16
        Btn(17) = Button17
        Btn(18) = Button18
        Btn(19) = Button19
        Btn(20) = Button20
        Btn(21) = Button21
        Btn(22) = Button22
        Btn(23) = Button23
        Btn(24) = Button24
        Btn(25) = Button25
        Btn(26) = Button26
        Btn(27) = Button27
        Btn(28) = Button28
        Btn(29) = Button29
        Btn(30) = Button30
        Btn(31) = Button31
        Btn(32) = Button32
        Btn(33) = Button33
        Btn(34) = Button34
        Btn(35) = Button35
        Btn(36) = Button36
        Btn(37) = Button37
        Btn(38) = Button38
        Btn(39) = Button39
        Btn(40) = Button40
        Btn(41) = Button41
        Btn(42) = Button42
        Btn(43) = Button43
        Btn(44) = Button44
        Btn(45) = Button45
        Btn(46) = Button46
        Btn(47) = Button47
        Btn(48) = Button48
        Btn(49) = Button49
        Btn(50) = Button50
        Btn(51) = Button51
        Btn(52) = Button52
        Btn(53) = Button53
        Btn(54) = Button54
        Btn(55) = Button55
        Btn(56) = Button56
        Btn(57) = Button57
        Btn(58) = Button58
        Btn(59) = Button59
        Btn(60) = Button60
        Btn(61) = Button61
        Btn(62) = Button62
        Btn(63) = Button63
        Btn(64) = Button64
        Btn(65) = Button65
        Btn(66) = Button66
        Btn(67) = Button67
        Btn(68) = Button68
        Btn(69) = Button69
        Btn(70) = Button70
        Btn(71) = Button71
        Btn(72) = Button72
        Btn(73) = Button73
        Btn(74) = Button74
        Btn(75) = Button75
        Btn(76) = Button76
        Btn(77) = Button77
        Btn(78) = Button78
        Btn(79) = Button79
        Btn(80) = Button80
        Btn(81) = Button81
        Btn(82) = Button82
        Btn(83) = Button83
        Btn(84) = Button84
        Btn(85) = Button85
        Btn(86) = Button86
        Btn(87) = Button87
        Btn(88) = Button88
        Btn(89) = Button89
        Btn(90) = Button90
        Btn(91) = Button91
        Btn(92) = Button92
        Btn(93) = Button93
        Btn(94) = Button94
        Btn(95) = Button95
        Btn(96) = Button96
        Btn(97) = Button97
        Btn(98) = Button98
        Btn(99) = Button99
        Btn(100) = Button100
        Btn(101) = Button101
        Btn(102) = Button102
        Btn(103) = Button103
        Btn(104) = Button104
        Btn(105) = Button105
        Btn(106) = Button106
        Btn(107) = Button107
        Btn(108) = Button108
        Btn(109) = Button109
        Btn(110) = Button110
        Btn(111) = Button111
        Btn(112) = Button112
        Btn(113) = Button113
        Btn(114) = Button114
        Btn(115) = Button115
        Btn(116) = Button116
        Btn(117) = Button117
        Btn(118) = Button118
        Btn(119) = Button119
        Btn(120) = Button120
        Btn(121) = Button121
        Btn(122) = Button122
        Btn(123) = Button123
        Btn(124) = Button124
        Btn(125) = Button125
        Btn(126) = Button126
        Btn(127) = Button127
        Btn(128) = Button128
        Btn(129) = Button129
        Btn(130) = Button130
        Btn(131) = Button131
        Btn(132) = Button132
        Btn(133) = Button133
        Btn(134) = Button134
        Btn(135) = Button135
        Btn(136) = Button136
        Btn(137) = Button137
        Btn(138) = Button138
        Btn(139) = Button139
        Btn(140) = Button140
        Btn(141) = Button141
        Btn(142) = Button142
        Btn(143) = Button143
        Btn(144) = Button144
        Btn(145) = Button145
        Btn(146) = Button146
        Btn(147) = Button147
        Btn(148) = Button148
        Btn(149) = Button149
        Btn(150) = Button150
        Btn(151) = Button151
        Btn(152) = Button152
        Btn(153) = Button153
        Btn(154) = Button154
        Btn(155) = Button155
        Btn(156) = Button156
        Btn(157) = Button157
        Btn(158) = Button158
        Btn(159) = Button159
        Btn(160) = Button160
        Btn(161) = Button161
        Btn(162) = Button162
        Btn(163) = Button163
        Btn(164) = Button164
        Btn(165) = Button165
        Btn(166) = Button166
        Btn(167) = Button167
        Btn(168) = Button168
        Btn(169) = Button169
        Btn(170) = Button170
        Btn(171) = Button171
        Btn(172) = Button172
        Btn(173) = Button173
        Btn(174) = Button174
        Btn(175) = Button175
        Btn(176) = Button176
        Btn(177) = Button177
        Btn(178) = Button178
        Btn(179) = Button179
        Btn(180) = Button180
        Btn(181) = Button181
        Btn(182) = Button182
        Btn(183) = Button183
        Btn(184) = Button184
        Btn(185) = Button185
        Btn(186) = Button186
        Btn(187) = Button187
        Btn(188) = Button188
        Btn(189) = Button189
        Btn(190) = Button190
        Btn(191) = Button191
        Btn(192) = Button192
        Btn(193) = Button193
        Btn(194) = Button194
        Btn(195) = Button195
        Btn(196) = Button196
        Btn(197) = Button197
        Btn(198) = Button198
        Btn(199) = Button199
        Btn(200) = Button200
        Btn(201) = Button201
        Btn(202) = Button202
        Btn(203) = Button203
        Btn(204) = Button204
        Btn(205) = Button205
        Btn(206) = Button206
        Btn(207) = Button207
        Btn(208) = Button208
        Btn(209) = Button209
        Btn(210) = Button210
        Btn(211) = Button211
        Btn(212) = Button212
        Btn(213) = Button213
        Btn(214) = Button214
        Btn(215) = Button215
        Btn(216) = Button216
        Btn(217) = Button217
        Btn(218) = Button218
        Btn(219) = Button219
        Btn(220) = Button220
        Btn(221) = Button221
        Btn(222) = Button222
        Btn(223) = Button223
        Btn(224) = Button224
        Btn(225) = Button225
        Btn(226) = Button226
        Btn(227) = Button227
        Btn(228) = Button228
        Btn(229) = Button229
        Btn(230) = Button230
        Btn(231) = Button231
        Btn(232) = Button232
        Btn(233) = Button233
        Btn(234) = Button234
        Btn(235) = Button235
        Btn(236) = Button236
        Btn(237) = Button237
        Btn(238) = Button238
        Btn(239) = Button239
        Btn(240) = Button240
        Btn(241) = Button241
        Btn(242) = Button242
        Btn(243) = Button243
        Btn(244) = Button244
        Btn(245) = Button245
        Btn(246) = Button246
        Btn(247) = Button247
        Btn(248) = Button248
        Btn(249) = Button249
        Btn(250) = Button250
        Btn(251) = Button251
        Btn(252) = Button252
        Btn(253) = Button253
        Btn(254) = Button254
        Btn(255) = Button255
        Btn(256) = Button256
        Btn(257) = Button257
        Btn(258) = Button258
        Btn(259) = Button259
        Btn(260) = Button260
        Btn(261) = Button261
        Btn(262) = Button262
        Btn(263) = Button263
        Btn(264) = Button264
        Btn(265) = Button265
        Btn(266) = Button266
        Btn(267) = Button267
        Btn(268) = Button268
        Btn(269) = Button269
        Btn(270) = Button270
        Btn(271) = Button271
        Btn(272) = Button272
        Btn(273) = Button273
        Btn(274) = Button274
        Btn(275) = Button275
        Btn(276) = Button276
        Btn(277) = Button277
        Btn(278) = Button278
        Btn(279) = Button279
        Btn(280) = Button280
        Btn(281) = Button281
        Btn(282) = Button282
        Btn(283) = Button283
        Btn(284) = Button284
        Btn(285) = Button285
        Btn(286) = Button286
        Btn(287) = Button287
        Btn(288) = Button288
        Btn(289) = Button289
        Btn(290) = Button290
        Btn(291) = Button291
        Btn(292) = Button292
        Btn(293) = Button293
        Btn(294) = Button294
        Btn(295) = Button295
        Btn(296) = Button296
        Btn(297) = Button297
        Btn(298) = Button298
        Btn(299) = Button299
        Btn(300) = Button300
        Btn(301) = Button301
        Btn(302) = Button302
        Btn(303) = Button303
        Btn(304) = Button304
        Btn(305) = Button305
        Btn(306) = Button306
        Btn(307) = Button307
        Btn(308) = Button308
        Btn(309) = Button309
        Btn(310) = Button310
        Btn(311) = Button311
        Btn(312) = Button312
        Btn(313) = Button313
        Btn(314) = Button314
        Btn(315) = Button315
        Btn(316) = Button316
        Btn(317) = Button317
        Btn(318) = Button318
        Btn(319) = Button319
        Btn(320) = Button320
        Btn(321) = Button321
        Btn(322) = Button322
        Btn(323) = Button323
        Btn(324) = Button324
        Btn(325) = Button325
        Btn(326) = Button326
        Btn(327) = Button327
        Btn(328) = Button328
        Btn(329) = Button329
        Btn(330) = Button330
        Btn(331) = Button331
        Btn(332) = Button332
        Btn(333) = Button333
        Btn(334) = Button334
        Btn(335) = Button335
        Btn(336) = Button336
        Btn(337) = Button337
        Btn(338) = Button338
        Btn(339) = Button339
        Btn(340) = Button340
        Btn(341) = Button341
        Btn(342) = Button342
        Btn(343) = Button343
        Btn(344) = Button344
        Btn(345) = Button345
        Btn(346) = Button346
        Btn(347) = Button347
        Btn(348) = Button348
        Btn(349) = Button349
        Btn(350) = Button350
        Btn(351) = Button351
        Btn(352) = Button352
        Btn(353) = Button353
        Btn(354) = Button354
        Btn(355) = Button355
        Btn(356) = Button356
        Btn(357) = Button357
        Btn(358) = Button358
        Btn(359) = Button359
        Btn(360) = Button360
        Btn(361) = Button361
        Btn(362) = Button362
        Btn(363) = Button363
        Btn(364) = Button364
        Btn(365) = Button365
        Btn(366) = Button366
        Btn(367) = Button367
        Btn(368) = Button368
        Btn(369) = Button369
        Btn(370) = Button370
        Btn(371) = Button371
        Btn(372) = Button372
        Btn(373) = Button373
        Btn(374) = Button374
        Btn(375) = Button375
        Btn(376) = Button376
        Btn(377) = Button377
        Btn(378) = Button378
        Btn(379) = Button379
        Btn(380) = Button380
        Btn(381) = Button381
        Btn(382) = Button382
        Btn(383) = Button383
        Btn(384) = Button384

        Dim j, k As Integer
        Dim i As Integer = 1

        ' Buttons 257 to 384 become the group labels "G 1" to "G 128", because each caption is j
        ' minus 256.
        For j = 257 To 384
            Btn(j).Text = "G " & CStr(j - 256)
        Next

        ' Buttons 1 to 256 are labelled in groups of four, and i runs from 1 to 256. For example,
        ' Btn(1) is "0 - 1", Btn(4) is "0 - 4", Btn(5) is "1 - 1" and Btn(256) is "63 - 4", so
        ' this loop never reaches the G buttons.
        For j = 0 To 63
            For k = 1 To 4
                Btn(i).Text = CStr(j) & " - " & CStr(k)
                i += 1
            Next k
        Next j

    End Sub
    ''' <summary>
    ''' Sets the caption and makes the CSV save buttons for FC01 to FC04 usable, while locking their
    ''' auto-save boxes so nothing is saved without a click.
    ''' </summary>
    Private Sub Simple_Setup()

        Text = " Panasonic  T..W..     Simple  "

        Btn_MdTcpFc01SaveCsv.Enabled = True
        Btn_MdTcpFc02SaveCsv.Enabled = True
        Btn_MdTcpFc03SaveCsv.Enabled = True
        Btn_MdTcpFc04SaveCsv.Enabled = True

        CkBox_MdTcpFc01AutoSaveCsv.Enabled = False
        CkBox_MdTcpFc02AutoSaveCsv.Enabled = False
        CkBox_MdTcpFc03AutoSaveCsv.Enabled = False
        CkBox_MdTcpFc04AutoSaveCsv.Enabled = False

    End Sub
    ''' <summary>
    ''' Of the panels listed here, only the FC02 and FC05 group boxes stay visible. The FC02
    ''' address, quantity, log, CSV and clear controls are locked, so FC02 always runs with the
    ''' values set in the designer.
    ''' </summary>
    Private Sub Twoway_Setup()
        GpBox_MdTcpFc01.Visible = False
        GpBox_MdTcpFc02.Visible = True
        GpBox_MdTcpFc03.Visible = False
        GpBox_MdTcpFc04.Visible = False

        GpBox_MdTcpFc05.Visible = True
        GpBox_MdTcpFc06.Visible = False
        GpBox_MdTcpFc08.Visible = False
        GpBox_MdTcpFc15.Visible = False
        GpBox_MdTcpFc16.Visible = False
        NmrUD_MdTcpFc02Address.Enabled = False
        NmrUD_MdTcpFc02Qty.Enabled = False

        CkBox_MdTcpFc02Log.Enabled = False
        CkBox_MdTcpFc02AutoSaveCsv.Enabled = False
        Btn_MdTcpFc02SaveCsv.Enabled = False
        Btn_MdTcpFc02ClearDgv.Enabled = False
        PictureBox2.Visible = False
    End Sub
    ''' <summary>
    ''' Closing is turned into hiding. The disconnect handler runs first, and the close is then
    ''' cancelled so this form instance survives and can be shown again from the index form.
    ''' </summary>
    Private Sub FormModbusTcp01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            Call Btn_DisConnectMdTcpSlave_Click(sender, e)
            ' Without this line the form would be disposed, and a later Show on the same instance
            ' would fail.
            e.Cancel = True

            Me.Hide()
            Form_00_index.Show()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Checks that the host answers, opens the socket, clears every value grid and then marks the
    ''' session as connected. If any step fails, the form returns to its disconnected look.
    ''' </summary>
    Private Sub BtnConnectTCPSlave_Click(sender As Object, e As EventArgs) Handles Btn_ConnectMdTcpSlave.Click

        Try
            Dim IP As String

            IP = Txt_MdTcpIP.Text

            Try
                ' A false reply within 2000 ms ends the attempt here. An exception from Ping, such
                ' as an unparsable host, is only reported, and the code still goes on to Connect.
                If My.Computer.Network.Ping(IP, 2000) Then

                Else
                    MessageBox.Show(Me, IP & "  time out ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' Connect throws on a bad address, a bad port or a refused connection. The outer Catch
            ' then undoes the UI state, so the grids are cleared only after a socket is open.
            Call Connect()

            Call Btn_MdTcpFc01ClearDgv_Click(sender, e)  ' Clear 數值顯示用的Dgv
            Call Btn_MdTcpFc02ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc03ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc04ClearDgv_Click(sender, e)

            Call Btn_MdTcpFc15ClearDgv_Click(sender, e) ' Clear FC15，FC16顯示用的Dgv
            Call Btn_MdTcpFc16ClearDgv_Click(sender, e)

            ' The flag and the coil timer are turned on only after the socket and grids are ready,
            ' so timer ticks never see a half-built connection.
            ModbusTCP_Connect_flag = True
            Timer_ShowCoil.Enabled = True

            CkBox_MdTcpFc02Active.Visible = True
            TabControl_ModbusTCP.Visible = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Connect Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The Log and Active boxes for FC01 to FC04 are unchecked so that no polling or
            ' logging stays armed without a socket.
            ModbusTCP_Connect_flag = False

            TabControl_ModbusTCP.Visible = False
            CkBox_MdTcpFc01Log.Checked = False
            CkBox_MdTcpFc01Active.Checked = False
            CkBox_MdTcpFc02Log.Checked = False
            CkBox_MdTcpFc02Active.Checked = False
            CkBox_MdTcpFc03Log.Checked = False
            CkBox_MdTcpFc03Active.Checked = False
            CkBox_MdTcpFc04Log.Checked = False
            CkBox_MdTcpFc04Active.Checked = False
            Timer_ShowCoil.Enabled = False
        End Try
    End Sub
    ''' <summary>
    ''' Stores the address and port from the text boxes in the form's IP and Port fields. It closes
    ''' any earlier socket and then connects a new blocking IPv4 TCP socket.
    ''' </summary>
    Private Sub Connect()

        IP = Txt_MdTcpIP.Text
        ' Port is filled straight from the text, so a non-numeric entry throws here, and the
        ' connect handler's Catch reports it.
        Port = Txt_MdTcpSlavePort.Text

        ' The old socket is closed before it is replaced, so reconnecting does not leave a second
        ' open connection.
        If mSocket IsNot Nothing Then
            mSocket.Close()
        End If

        mSocket = New Sockets.Socket(Sockets.AddressFamily.InterNetwork, Sockets.SocketType.Stream, Sockets.ProtocolType.Tcp)

        With mSocket
            .ReceiveBufferSize = 256
            .SendBufferSize = 256
            ' A device that does not answer makes Receive throw after the same 2000 ms the ping
            ' waits, so the read ends in its handler's Catch instead of holding the form.
            .ReceiveTimeout = 2000
        End With

        ' IPAddress.Parse accepts only a numeric address, so a host name throws a FormatException
        ' here, even if the ping succeeded.
        Dim iep As New IPEndPoint(IPAddress.Parse(IP), Port)
        mSocket.Connect(iep)
    End Sub
    ''' <summary>
    ''' Disarms polling and logging for FC01 to FC04 after a failed exchange, but leaves the socket
    ''' and ModbusTCP_Connect_flag as they are.
    ''' </summary>
    Private Sub ConnectError()
        CkBox_MdTcpFc01Active.Checked = False
        CkBox_MdTcpFc02Active.Checked = False
        CkBox_MdTcpFc03Active.Checked = False
        CkBox_MdTcpFc04Active.Checked = False
        CkBox_MdTcpFc01Log.Checked = False
        CkBox_MdTcpFc02Log.Checked = False
        CkBox_MdTcpFc03Log.Checked = False
        CkBox_MdTcpFc04Log.Checked = False
    End Sub
    ''' <summary>
    ''' Sends one FC04 request and decodes the reply. The reply is expected to be 2 bytes of
    ''' transaction id, 2 of protocol, 2 of length, 1 of unit, 1 of function code, 1 of byte count
    ''' and then the register data.
    ''' </summary>
    Private Sub Btn_MdTcpFc04Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04Read.Click

        Try

            Dim id As UShort = 1
            Dim Station As Byte = 1
            Dim Code As Byte = 4
            ' Values are taken from the controls' Text and converted to UInt16, so an entry
            ' outside 0 to 65535 throws and ends in ConnectError.
            Dim Add As UShort = CType(NmrUD_MdTcpFc04Address.Text, UInt16)
            Dim Num As UShort = CType(NmrUD_MdTcpFc04Qty.Text, UInt16)

            ' The transaction id and unit id are both fixed at 1 for every request from this
            ' button.
            Dim ReadReg() As Byte = ReadInputRegisters(id, Station, Add, Code, Num)

            Txt_MdTcpFc04SendMSg.Text = Form_05_ModbusTcp01.Display_FC04(ReadReg).ToUpper
            Write_FC15(ReadReg)

            ' The 150 ms pause sits between handing the frame to Write_FC15 and reading the
            ' socket. Read then waits up to the 2000 ms receive timeout.
            Threading.Thread.Sleep(150)

            Dim Result() As Byte = Read()

            ' Byte 8 of a normal FC04 reply is the count of data bytes, which is two per register.
            ' For example, Num = 2 gives temp = 4, and show_result then has indices 0 to 13, which
            ' is 14 bytes.
            Dim temp As Integer = CType(Result(8), Integer)

            Txt_MdTcpFc04ReceiveMsg.Text = "" 'clear text

            Dim show_result(9 + temp) As Byte
            'set array as 0 to 9+temp, so we could get received's 0 to 9+temp
            If Code = CType(Result(7), Integer) Then
                ' This runs only when byte 7 echoes function code 4. A reply with any other
                ' function byte, such as a Modbus exception reply with the high bit set, skips all
                ' decoding and the grid update.
                Array.Copy(Result, 0, show_result, 0, (show_result.Length))
                Txt_MdTcpFc04ReceiveMsg.Text = Form_05_ModbusTcp01.Display_FC04(show_result).ToUpper
                ' Cutting the last two characters removes one byte's display when each byte is
                ' shown as two characters. That byte is the one copied past the 9 + temp bytes of
                ' the reply.
                Txt_MdTcpFc04ReceiveMsg.Text = Txt_MdTcpFc04ReceiveMsg.Text.Substring(0, Txt_MdTcpFc04ReceiveMsg.Text.Length - 2)

                'dgv 顯示
                ModbusTCP_FC04_Record_times_Currently += 1
                Me.LaLbl_MdTcpFc04RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC04_Record_times_Currently

                Dim Row_Current As Integer = ModbusTCP_FC04_Record_times_Currently
                ' Row 0 holds the register addresses written below, so records start at row 1.
                ' When Log is unchecked, row 1 is overwritten on every read.
                Dim row_box As Integer = 1
                'check insert row
                If CkBox_MdTcpFc04Log.Checked = True Then
                    ' In Up mode the newest record is inserted at row 1, just under the address
                    ' row, and older records move down.
                    If RdBtn_MdTcpFc04Up.Checked = True Then
                        row_box = 1
                        Dgv_MdTcpFc04.Rows.Insert(1, 1)
                    End If
                    ' Down mode writes at the index equal to the counter. This relies on the grid
                    ' holding row 0 plus one row for each earlier record since the last clear, so
                    ' the counter and the grid must be reset together.
                    If RdBtn_MdTcpFc04Down.Checked = True Then
                        row_box = Row_Current
                        Dgv_MdTcpFc04.Rows.Add()
                    End If
                Else
                End If

                Dim time As String

                Dgv_MdTcpFc04.CurrentCell = Dgv_MdTcpFc04.Item(1, row_box)

                ' The row header shows the record number, which is the same counter that Down mode
                ' uses as the row index.
                Dgv_MdTcpFc04.Rows.Item(row_box).HeaderCell.Value = Convert.ToString(Row_Current)

                ' Column 0 holds the date and column 1 the time with milliseconds, so register
                ' values start at column 2.
                Dgv_MdTcpFc04.Item(0, row_box).Value = Format(Now, "d") & "  "
                Dim StampTime As DateTime = Now
                ' The three digits are the milliseconds of the same moment as the time shown.
                time = StampTime.ToString("fff")
                Dgv_MdTcpFc04.Item(1, row_box).Value = "'" & Format(StampTime, "T") & "." & time
                Dim receive_value_16 As String
                Dim receive_value_10 As Integer
                Txt_MdTcpFc04Result2.Text = ""
                Txt_MdTcpFc04Result3.Text = ""

                ' Register i is read as four text characters starting at (i - 1) * 4 + 19, which
                ' is 19 for the first register and 23 for the second. This lines up with the data
                ' only if each byte is two characters, so the 9 header bytes fill characters 1 to
                ' 18.
                For i As Integer = 1 To Num
                    receive_value_16 = Mid(Txt_MdTcpFc04ReceiveMsg.Text, (i - 1) * 4 + 19, 4)
                    Txt_MdTcpFc04Result2.Text = Txt_MdTcpFc04Result2.Text & receive_value_16 & vbCrLf
                    ' Convert.ToInt16 with base 16 reads the value as signed, so "7FFF" gives
                    ' 32767, "8000" gives -32768 and "FFFF" gives -1.
                    receive_value_10 = Convert.ToInt16(receive_value_16, 16)
                    Txt_MdTcpFc04Result3.Text = Txt_MdTcpFc04Result3.Text & receive_value_10 & vbCrLf
                    receive_value_16 = Mid(Txt_MdTcpFc04ReceiveMsg.Text, (i - 1) * 4 + 19, 4)
                    Dgv_MdTcpFc04.Item(1 + i, row_box).Value = Convert.ToInt16(receive_value_16, 16)
                    ' Row 0 gets the register address for each value column. For example, Add =
                    ' 100 labels columns 2, 3 and 4 with 100, 101 and 102.
                    Dgv_MdTcpFc04.Item(i + 1, 0).Value = "  " & (Add + (i - 1))
                Next

                ' Columns after the last register up to column 18 are blanked, so stale values
                ' from a larger earlier quantity do not remain. For example, Num = 3 clears
                ' columns 5 to 18.
                For j As Integer = Num + 2 To 18
                    Dgv_MdTcpFc04.Item(j, row_box).Value = ""
                Next

            Else

            End If

            Call Display_FC04_show()

            ' When logging reaches ModbusTCP_FC04_Record_times with auto-save on, the grid is
            ' saved first. The counter is then reset and the grid cleared, so Down mode starts
            ' again at row 1.
            If CkBox_MdTcpFc04Log.Checked = True AndAlso ModbusTCP_FC04_Record_times_Currently >= ModbusTCP_FC04_Record_times AndAlso CkBox_MdTcpFc04AutoSaveCsv.Checked Then
                Call Btn_MdTcpFc04SaveCsv_Click(sender, e)
                ModbusTCP_FC04_Record_times_Currently = 0
                Call Btn_MdTcpFc04ClearDgv_Click(sender, e)
            End If

        Catch ex As Exception
            ' Any failure in the exchange or the decoding, including a receive timeout, disarms
            ' polling and logging before the message box is shown.
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a 12-byte Modbus TCP request in big-endian order: the transaction id, protocol 0,
    ''' length 6 for the six bytes that follow, the unit, the function code, the start address and
    ''' the quantity.
    ''' </summary>
    Private Function ReadInputRegisters(ByVal id As UShort, ByVal Station As Byte, ByVal Address As UInt16, ByVal functionCode As Byte, ByVal numberOfPoints As UInt16) As Byte()

        ' Each 16-bit value is split into a high byte (\ &H100) and a low byte (Mod &H100). For
        ' example, id 1, unit 1, code 4, address 300 and quantity 10 give 00 01 00 00 00 06 01 04
        ' 01 2C 00 0A.
        Return New Byte() {CType(id \ &H100, Byte), CType(id Mod &H100, Byte), 0, 0, 0, 6, Station, functionCode, CType((Address \ &H100), Byte), CType((Address Mod &H100), Byte), CType((numberOfPoints \ &H100), Byte), CType((numberOfPoints Mod &H100), Byte)}

    End Function
    ''' <summary>
    ''' Produces the same bytes as ReadInputRegisters; only the functionCode passed in decides which
    ''' Modbus read the frame asks for.
    ''' </summary>
    Private Function ReadHoldingRegisters(ByVal id As UShort, ByVal Station As Byte, ByVal Address As UInt16, ByVal functionCode As Byte, ByVal numberOfPoints As UInt16) As Byte()

        Return New Byte() {CType(id \ &H100, Byte), CType(id Mod &H100, Byte), 0, 0, 0, 6, Station, functionCode, CType((Address \ &H100), Byte), CType((Address Mod &H100), Byte), CType((numberOfPoints \ &H100), Byte), CType((numberOfPoints Mod &H100), Byte)}
    End Function
    ''' <summary>
    ''' Returns the form to its unconnected look, stops both timers and closes the socket, while
    ''' leaving the object in mSocket for Connect to replace.
    ''' </summary>
    Private Sub DisConnect()
        ModbusTCP_Connect_flag = False
        TabControl_ModbusTCP.Visible = False
        Timer_ModbusTcp_Fc02.Enabled = False
        Timer_ShowCoil.Enabled = False

        CkBox_MdTcpFc01Log.Checked = False
        CkBox_MdTcpFc01Active.Checked = False
        CkBox_MdTcpFc02Log.Checked = False
        CkBox_MdTcpFc02Active.Checked = False
        CkBox_MdTcpFc03Log.Checked = False
        CkBox_MdTcpFc03Active.Checked = False
        CkBox_MdTcpFc04Log.Checked = False
        CkBox_MdTcpFc04Active.Checked = False
        CkBox_MdTcpFc02Active.Visible = False

        If mSocket IsNot Nothing Then
            mSocket.Close()
        End If

    End Sub
    ''' <summary>
    ''' Returns a new 256-byte array holding whatever one Receive call took from mSocket. Because it
    ''' is a fresh array, bytes past the received data stay 0.
    ''' </summary>
    Private Function Read() As Byte()


        Dim nsRead As Sockets.NetworkStream = New Sockets.NetworkStream(mSocket)
        Const BuffSize As Integer = 256
        Dim byData(BuffSize - 1) As Byte

        If nsRead.CanRead Then
            ' Receive blocks until data arrives or the 2000 ms ReceiveTimeout passes, and it
            ' throws a SocketException on timeout. The number of bytes it returns is ignored here.
            mSocket.Receive(byData, byData.Length, Sockets.SocketFlags.None)
        End If

        Return byData

    End Function
    ''' <summary>
    ''' Receives into the shared buffRecei and returns that same array rather than a copy, so the
    ''' next call overwrites what an earlier caller holds.
    ''' </summary>
    Private Function Read_FC01() As Byte()

        Dim nsRead As Sockets.NetworkStream = New Sockets.NetworkStream(mSocket)

        If nsRead.CanRead Then
            ' buffRecei must already be allocated, which happens in the Load handler. Bytes beyond
            ' the new reply keep whatever an earlier receive left there.
            mSocket.Receive(buffRecei, buffRecei.Length, Sockets.SocketFlags.None)
        End If

        Return buffRecei

    End Function
#End Region


End Class
