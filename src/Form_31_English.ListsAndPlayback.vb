' Fills three sentence grids and speaks or plays the row the user selects. Show_English_2728 reads
' its rows from a CSV file, while the everyday and practice lists come from literal arrays; each
' grid leaves row 0 empty and puts entry i on row i, with number, English and Chinese in columns 0
' to 2. Mouse-up and arrow-key handlers copy the current row into Lbl_Index and Current_count,
' then a per-grid Play_voice_* method fills Lbl_show_English and Lbl_show_Chinese and stores the
' current column in position_x. Play_voice reads only those labels and position_x to choose a
' voice and queue speech on the shared synthesizer, so they must be set before it is called. The
' auto buttons keep at most one of the two autoplay timers enabled, and the stop buttons disable a
' timer and then speak a spoken cue.
Imports System.Speech.Synthesis

Partial Public Class Form_31_English
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the sentence list from appendix\English_2728.csv, in the layout Btn_EnglishSaveCsv_Click
    ''' writes: two header lines, then ",n,English,中文," for rows 1 onward.
    ''' </summary>
    Private Sub Show_English_2728()
        ' Any failure, such as a missing file or a grid with too few rows or columns, jumps to the
        ' catch; rows already written stay filled and the grid is shown again.
        Try
            ' The grid stays hidden while its cells are written; both the normal path and the
            ' catch set Visible back to True.
            DGV_2728.Visible = False
            ' Columns 0 to 2 are made unsortable so a header click cannot reorder rows;
            ' Play_music_English_2728 turns the row index straight into a folder and sentence,
            ' which only holds while row order matches the file.
            For i = 0 To 2
                DGV_2728.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            ' The relative path resolves against the process's current directory, which may differ
            ' from the executable's folder.
            Dim lines() As String = IO.File.ReadAllLines("appendix\English_2728.csv")
            ' The row count is the smaller of the data line count (total lines minus the two
            ' header lines) and total_sentence; for example 2730 lines with total_sentence 2728
            ' load 2728 rows, and a 10-line file loads 8. A file with two or fewer lines loads
            ' nothing.
            For i = 1 To Math.Min(lines.Length - 2, total_sentence)
                ' Data line i is lines(i + 1) because lines(0) and lines(1) are headers. The split
                ' is a plain comma split with no quote handling, so fields are taken purely by
                ' position.
                Dim f() As String = lines(i + 1).Split(","c)
                ' The first line with fewer than four fields, such as a blank line, ends loading;
                ' lines after it are not read and their rows keep whatever they held.
                If f.Length < 4 Then Exit For
                ' f(0) is the empty text before the leading comma, so f(1), f(2) and f(3) land in
                ' columns 0, 1 and 2 of grid row i; row 0 is never written.
                For j = 1 To 3 : DGV_2728.Item(j - 1, i).Value = f(j) : Next
            Next
            DGV_2728.Visible = True
        Catch ex As Exception
            DGV_2728.Visible = True
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills DGV_English_Everyday115 from 115 literal English and Chinese sentence pairs, using the
    ''' same hide, fill and show pattern as the CSV loader.
    ''' </summary>
    Private Sub Show_English_Everyday115()
        Try
            DGV_English_Everyday115.Visible = False
            Dim nonNativeText(116) As Object
            ' With an upper bound of 116 these arrays hold indices 0 to 116; only 1 to 115 are
            ' assigned, so an array index equals its grid row number.
            Dim 英語(116) As Object
            Dim 配詞(116) As Object
            ' Sorting is disabled because the row index doubles as the sentence number that
            ' Lbl_Index and Current_count take from CurrentCellAddress.Y.
            DGV_English_Everyday115.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            DGV_English_Everyday115.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            DGV_English_Everyday115.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            ' DoEvents handles pending window messages, including the hide, before the long run of
            ' assignments; any queued event handler may also run at this point.
            Application.DoEvents()

            英語(1) = "Put it On."
            配詞(1) = "穿上"
            英語(2) = "Take it off."
            配詞(2) = "把它脫下來"
            英語(3) = "What size are you?"
            配詞(3) = "你穿多大尺寸?"
            英語(4) = "Just pick out anything."
            配詞(4) = "隨便挑 "
            英語(5) = "It doesn't fit."
            配詞(5) = "不合身"
            英語(6) = "Can I return it?"
            配詞(6) = "可以退嗎?"

            英語(7) = "What's your number?"
            配詞(7) = "你的電話號碼是多少?"
            英語(8) = "Pick up the phone."
            配詞(8) = "接電話"
            英語(9) = "Stop calling me."
            配詞(9) = "別再打電話給我了"

            英語(10) = "Why didn't you wake me?"
            配詞(10) = "為什麼不叫醒我? "
            英語(11) = "I overslept."
            配詞(11) = "我睡過了頭 "
            英語(12) = "What time will you finish?"
            配詞(12) = "你什麼時候完成(結束) "
            英語(13) = "I'll finish at two."
            配詞(13) = "我會在兩點結束"
            英語(14) = "Let's hang out."
            配詞(14) = "我們出去玩吧"
            英語(15) = "I'm coming to get you."
            配詞(15) = "我來接你了 "

            英語(16) = "Lend me ten bucks."
            配詞(16) = "借我十塊錢  "
            英語(17) = "I want my money."
            配詞(17) = "還我錢"

            英語(18) = "Are you angry?"
            配詞(18) = "你生氣了嗎?"
            英語(19) = "Of course not."
            配詞(19) = "當然不" & ChrW(&H200B) & ChrW(&H200B) & "是"
            英語(20) = "I'm shocked."
            配詞(20) = "我很震驚"
            英語(21) = "I'm offended."
            配詞(21) = "我受到了冒犯"

            英語(22) = "Don't be sad."
            配詞(22) = "別傷心"
            英語(23) = "Get yourself together."
            配詞(23) = "振作起來"

            英語(24) = "Great job."
            配詞(24) = "幹得好"

            英語(25) = "You're right."
            配詞(25) = "你說得對"
            英語(26) = "You look great today."
            配詞(26) = "你今天精神很好"

            英語(27) = "I got enough sleep."
            配詞(27) = "我睡夠了"
            英語(28) = "Make your bed."
            配詞(28) = "整理床鋪"
            英語(29) = "My alarm's set."
            配詞(29) = "我的鬧鐘已設定"
            英語(30) = "Sleep in."
            配詞(30) = "多睡會"

            英語(31) = "Read a book."
            配詞(31) = "讀一本書"

            英語(32) = "Your room's messy."
            配詞(32) = "你的房間很亂"
            英語(33) = "Clean your house."
            配詞(33) = "打掃你的房子"

            英語(34) = "Put on some music."
            配詞(34) = "放點音樂"
            英語(35) = "Smell some flowers."
            配詞(35) = "聞聞花香"
            英語(36) = "Have a glass of wine."
            配詞(36) = "喝杯酒吧"
            英語(37) = "Have some nice food."
            配詞(37) = "吃點好吃的"

            英語(38) = "Let me hug you."
            配詞(38) = "讓我擁抱你"
            英語(39) = "Get off of me."
            配詞(39) = "放開我"

            英語(40) = "Come in."
            配詞(40) = "進來吧"
            英語(41) = "Lock the door."
            配詞(41) = "鎖上門"

            英語(42) = "Don't mix them up."
            配詞(42) = "不要把它們搞混了"
            英語(43) = "Sort them out."
            配詞(43) = "把它們分清楚"
            英語(44) = "Keep it."
            配詞(44) = "收下/留下它"
            英語(45) = "Throw it out."
            配詞(45) = "把它丟掉"

            英語(46) = "Turn on the lights."
            配詞(46) = "開燈"
            英語(47) = "The power's out."
            配詞(47) = "停電了"

            英語(48) = "Mop the floor."
            配詞(48) = "擦地板"
            英語(49) = "Do the dishes."
            配詞(49) = "洗碗"

            英語(50) = "Put it up."
            配詞(50) = "放上去"
            英語(51) = "Take it down."
            配詞(51) = "拿下來"
            英語(52) = "Climb up."
            配詞(52) = "爬上去"
            英語(53) = "Climb down."
            配詞(53) = "爬下來"

            英語(54) = "Do the laundry."
            配詞(54) = "洗衣服"
            英語(55) = "Water the plants."
            配詞(55) = "給植物澆水"

            英語(56) = "Take it out."
            配詞(56) = "把它拿出來"
            英語(57) = "Put it back."
            配詞(57) = "把它放回去"

            英語(58) = "Go clean up."
            配詞(58) = "去清理吧"
            英語(59) = "Rinse your mouth."
            配詞(59) = "漱口"
            英語(60) = "Take a shower."
            配詞(60) = "去洗澡"
            英語(61) = "Dry your hands."
            配詞(61) = "擦乾你的手"
            英語(62) = "Go to the bathroom."
            配詞(62) = "去洗手間"
            英語(63) = "Have some tea."
            配詞(63) = "喝點茶"

            英語(64) = "Get out of bed."
            配詞(64) = "起床"
            英語(65) = "Get dressed."
            配詞(65) = "穿好衣服"
            英語(66) = "Let's go downstairs."
            配詞(66) = "我們下樓吧"
            英語(67) = "Eat somethings."
            配詞(67) = "吃點東西"
            英語(68) = "Come to dinner."
            配詞(68) = "來吃晚餐吧"

            英語(69) = "Get off your phone."
            配詞(69) = "放下手機"
            英語(70) = "It's getting cold."
            配詞(70) = "天氣變冷了"
            英語(71) = "Warm it up first."
            配詞(71) = "先熱身"
            英語(72) = "Get some fresh air."
            配詞(72) = "呼吸新鮮空氣"
            英語(73) = "Get some sun."
            配詞(73) = "曬曬太陽吧"
            英語(74) = "I'm heading out the door."
            配詞(74) = "我要出門了"

            英語(75) = "Get some groceries."
            配詞(75) = "去買些雜貨"
            英語(76) = "The sun's out."
            配詞(76) = "太陽出來了"
            英語(77) = "Take a walk."
            配詞(77) = "散步"
            英語(78) = "It's raining."
            配詞(78) = "下雨了"
            英語(79) = "It's getting windy."
            配詞(79) = "刮風了"

            英語(80) = "Order some food."
            配詞(80) = "點一些食物 "
            英語(81) = "Set the table."
            配詞(81) = "布置桌子"
            英語(82) = "Stand up."
            配詞(82) = "站起來"
            英語(83) = "Sit down."
            配詞(83) = "坐下"
            英語(84) = "I'll have a burger."
            配詞(84) = "我想要一個漢堡"
            英語(85) = "That's everything."
            配詞(85) = "就這些了"


            英語(86) = "Get in the car."
            配詞(86) = "上車吧"

            英語(87) = "Get on the plane."
            配詞(87) = "上飛機"

            英語(88) = "Be careful."
            配詞(88) = "小心"
            英語(89) = "Don't fall down."
            配詞(89) = "別跌倒"
            英語(90) = "Hold on."
            配詞(90) = "堅持住(抓緊)"
            英語(91) = "Let go."
            配詞(91) = "放手(鬆手)"

            英語(92) = "Turn around."
            配詞(92) = "轉身"
            英語(93) = "Back away."
            配詞(93) = "退後"
            英語(94) = "Don't stare."
            配詞(94) = "別盯著看"

            英語(95) = "Close your eyes."
            配詞(95) = "閉上你的眼睛"
            英語(96) = "Blow your nose."
            配詞(96) = "擤鼻涕"
            英語(97) = "I sneezed."
            配詞(97) = "我打噴嚏了"
            英語(98) = "I need help."
            配詞(98) = "我需要幫助"

            英語(99) = "Are you sick?"
            配詞(99) = "你生病嗎?"
            英語(100) = "I'm not feeling well."
            配詞(100) = "我覺得不舒服 "
            英語(101) = "Take some medicine."
            配詞(101) = "吃點藥"
            英語(102) = "Where does it hurt?"
            配詞(102) = "哪裡痛?"
            英語(103) = "Is it your stomach ache?"
            配詞(103) = "是你的胃痛嗎?  "
            英語(104) = "Take a rest."
            配詞(104) = "休息一下吧"
            英語(105) = "Have some water."
            配詞(105) = "喝點水"

            英語(106) = "Lie down."
            配詞(106) = "躺下"
            英語(107) = "Relax."
            配詞(107) = "放鬆"

            英語(108) = "Your fever broke."
            配詞(108) = "你的燒退了"
            英語(109) = "I still have a little cough."
            配詞(109) = "我還是有點咳"

            英語(110) = "Don't fall asleep."
            配詞(110) = "別睡著了"
            英語(111) = "Don't stay up."
            配詞(111) = "別熬夜"
            英語(112) = "Go to bed early."
            配詞(112) = "早點睡覺"
            英語(113) = "Lay your head on the pillow."
            配詞(113) = "把頭放在枕頭上"
            英語(114) = "Tuck yourself in."
            配詞(114) = "塞好被子"
            英語(115) = "I had a nightmare."
            配詞(115) = "我做了一個惡夢"

            ' Pending messages are handled again before the cells are written.
            Application.DoEvents()
            ' The grid needs at least 116 rows (0 to 115) and three columns, otherwise Item throws
            ' and the catch reports it; the grid is set visible again only after every row is
            ' written.
            For i = 1 To 115
                ' Column 0 holds the number i, which Play_voice speaks when column 0 is the
                ' current cell.
                DGV_English_Everyday115.Item(0, i).Value = i
                DGV_English_Everyday115.Item(1, i).Value = 英語(i)
                DGV_English_Everyday115.Item(2, i).Value = 配詞(i)
            Next
            ' Reached only when all 115 rows were written.
            DGV_English_Everyday115.Visible = True
        Catch ex As Exception
            ' The catch only reports the message and does not touch Visible.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the everyday list, for 20 practice entries.
    ''' </summary>
    Private Sub Show_English_Practise()
        Try
            DGV_Practise.Visible = False
            Dim nonNativeText(116) As Object
            ' Sized like the everyday arrays, although only indices 1 to 20 are filled.
            Dim 英語(116) As Object
            Dim 配詞(116) As Object
            DGV_Practise.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            DGV_Practise.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            DGV_Practise.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            Application.DoEvents()

            英語(1) = "Treasury Yields"
            配詞(1) = "國債殖利率"
            英語(2) = "CHINESE YUAN "
            配詞(2) = "人民幣"
            英語(3) = "Global trekker"
            配詞(3) = "全球徒步旅行者"
            英語(4) = "KOREAN WON RATE "
            配詞(4) = "韓元匯率"
            英語(5) = "capital advisors founder"
            配詞(5) = "資本顧問創辦人"
            英語(6) = "FED chair Powell flags major changes to U.S. bank Basel"
            配詞(6) = "聯準會主席鮑威爾指出美國巴塞爾銀行將發生重大變化"
            英語(7) = "Institute head of research"
            配詞(7) = "研究所研究負責人"

            英語(8) = "love nature"
            配詞(8) = "熱愛大自然"
            英語(9) = "government"
            配詞(9) = "政府"

            英語(10) = "money transfer"
            配詞(10) = "匯款"
            英語(11) = "duplicate"
            配詞(11) = "複製"

            英語(12) = "Biden: my policies have attracted $650b in investments."
            配詞(12) = "拜登：我的政策吸引了 6,500 億美元的投資"
            英語(13) = "Will provide $400 a month over next 2 years for mortgages."
            配詞(13) = "未來 2 年內每月提供 400 美元的抵押貸款"
            英語(14) = "dental clinic."
            配詞(14) = ""
            英語(15) = "Israel war hostages rally."
            配詞(15) = ""
            英語(16) = "Israel-Hamas war."
            配詞(16) = ""
            英語(17) = "crime investigation"
            配詞(17) = "犯罪調查"
            英語(18) = "donate"
            配詞(18) = "捐贈"
            英語(19) = ""
            配詞(19) = ""
            英語(20) = ""
            配詞(20) = ""

            ' Pending messages are handled before the grid cells are written.
            Application.DoEvents()
            ' Rows 19 and 20 receive empty strings and rows 14 to 16 have empty Chinese text; the
            ' grid needs at least 21 rows.
            For i = 1 To 20
                DGV_Practise.Item(0, i).Value = i
                DGV_Practise.Item(1, i).Value = 英語(i)
                DGV_Practise.Item(2, i).Value = 配詞(i)
            Next
            ' Shown again only when the loop completes.
            DGV_Practise.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The 115 timer is turned off before the 2728 timer is turned on, so these two buttons never
    ''' leave both autoplay timers enabled.
    ''' </summary>
    Private Sub Btn_Auto_2728_Click(sender As Object, e As EventArgs) Handles Btn_Auto_2728.Click
        Timer_autoplay_115.Enabled = False
        Timer_autoplay_2728.Enabled = True
    End Sub

    ''' <summary>
    ''' Mirror of Btn_Auto_2728_Click: the other timer is disabled first.
    ''' </summary>
    Private Sub Btn_Auto_115_Click(sender As Object, e As EventArgs) Handles Btn_Auto_115.Click
        Timer_autoplay_2728.Enabled = False
        Timer_autoplay_115.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops the 2728 autoplay, then says "stop" in the voice picked by the gender radio buttons.
    ''' </summary>
    Private Sub Button_stop_wav_Click(sender As Object, e As EventArgs) Handles Btn_stop_wav.Click
        Try
            ' Disabled before any voice call, so autoplay is already off even if SelectVoice
            ' throws below.
            Timer_autoplay_2728.Enabled = False
            ' If none of the four buttons is checked, the voice chosen by the last SelectVoice
            ' call stays in use. SelectVoice throws when the named voice is not installed, which
            ' the catch reports.
            If Rbn_Gender_Female.Checked Then
                synthesizer.SelectVoice("Microsoft Zira Desktop")
            ElseIf Rbn_Gender_Male.Checked Then
                synthesizer.SelectVoice("Microsoft David Desktop")
            ElseIf Rbn_Gender_Neutral.Checked Then
                synthesizer.SelectVoice("Microsoft Hanhan Desktop")
            ElseIf Rbn_Gender_Mark.Checked Then
                synthesizer.SelectVoice("Microsoft Mark Desktop")
            End If
            ' SpeakAsync returns at once and queues the prompt behind any speech still in
            ' progress, so it does not cut off a sentence already being spoken.
            synthesizer.SpeakAsync("stop")
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Export reuses the save handler, passing the same sender and event args.
    ''' </summary>
    Private Sub Btn_Export_Click(sender As Object, e As EventArgs) Handles Btn_Export.Click
        Btn_EnglishSaveCsv_Click(sender, e)
        ' The labels change only after the save handler returns.
        Lbl_show_English.Text = "CSV File Exported"
        Lbl_show_Chinese.Text = ""
    End Sub

    ''' <summary>
    ''' Same steps as Button_stop_wav_Click, but it disables the 115 timer.
    ''' </summary>
    Private Sub Btn_Stop_115_Click(sender As Object, e As EventArgs) Handles Btn_Stop_115.Click
        Try
            Timer_autoplay_115.Enabled = False
            If Rbn_Gender_Female.Checked Then
                synthesizer.SelectVoice("Microsoft Zira Desktop")
            ElseIf Rbn_Gender_Male.Checked Then
                synthesizer.SelectVoice("Microsoft David Desktop")
            ElseIf Rbn_Gender_Neutral.Checked Then
                synthesizer.SelectVoice("Microsoft Hanhan Desktop")
            ElseIf Rbn_Gender_Mark.Checked Then
                synthesizer.SelectVoice("Microsoft Mark Desktop")
            End If
            synthesizer.SpeakAsync("stop")
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A click on the 2728 grid records the current row and speaks it only while autoplay is off.
    ''' </summary>
    Private Sub DGV_English_2728_MouseUp(sender As Object, e As MouseEventArgs) Handles DGV_2728.MouseUp
        ' CurrentCellAddress.Y is the current row, or -1 with no current cell; it goes into the
        ' label as text and Val parses it back, so row 37 gives "37" and then 37 in Current_count.
        Lbl_Index.Text = DGV_2728.CurrentCellAddress.Y
        Current_count = Val(Lbl_Index.Text)
        ' The empty branch means a click during autoplay only moves Lbl_Index and Current_count
        ' and queues no speech.
        If Timer_autoplay_2728.Enabled Then

        Else
            Play_voice_English_2728()
        End If

    End Sub

    ''' <summary>
    ''' KeyUp arrives after the grid has moved its current cell, so Y is already the new row.
    ''' </summary>
    Private Sub DGV_English_2728_KeyUp(sender As Object, e As KeyEventArgs) Handles DGV_2728.KeyUp
        Lbl_Index.Text = DGV_2728.CurrentCellAddress.Y
        Current_count = Val(Lbl_Index.Text)
        If Timer_autoplay_2728.Enabled Then

        Else
            ' Only the four arrow keys trigger speech; any other key just updates the index labels
            ' and Current_count.
            If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
                Play_voice_English_2728()
            End If
        End If

        ' Shows the numeric Keys value, for example 40 for the Down arrow.
        Lbl_key_num.Text = e.KeyCode
    End Sub
    ''' <summary>
    ''' Plays a recorded mp3 for the current row instead of using the synthesizer.
    ''' </summary>
    Private Sub Play_music_English_2728()
        Try
            Lbl_Index.Text = DGV_2728.CurrentCellAddress.Y
            Current_count = Val(Lbl_Index.Text)
            ' index holds the same value just stored in Current_count.
            Dim index As Integer = Val(Lbl_Index.Text)
            ' Each case picks the folder named after the first row of its hundred, so row 150 uses
            ' English_0101 and row 2728 uses English_2701; the file name is the English text in
            ' column 1 plus ".mp3". Row 0, -1 or anything above 2800 matches no case, so URL keeps
            ' its previous value while the labels below still change.
            Select Case index
                Case 1 To 100
                    playmp3.URL = "appendix\English_2728\English_0001\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 101 To 200
                    playmp3.URL = "appendix\English_2728\English_0101\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 201 To 300
                    playmp3.URL = "appendix\English_2728\English_0201\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 301 To 400
                    playmp3.URL = "appendix\English_2728\English_0301\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 401 To 500
                    playmp3.URL = "appendix\English_2728\English_0401\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 501 To 600
                    playmp3.URL = "appendix\English_2728\English_0501\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 601 To 700
                    playmp3.URL = "appendix\English_2728\English_0601\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 701 To 800
                    playmp3.URL = "appendix\English_2728\English_0701\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 801 To 900
                    playmp3.URL = "appendix\English_2728\English_0801\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 901 To 1000
                    playmp3.URL = "appendix\English_2728\English_0901\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1001 To 1100
                    playmp3.URL = "appendix\English_2728\English_1001\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1101 To 1200
                    playmp3.URL = "appendix\English_2728\English_1101\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1201 To 1300
                    playmp3.URL = "appendix\English_2728\English_1201\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1301 To 1400
                    playmp3.URL = "appendix\English_2728\English_1301\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1401 To 1500
                    playmp3.URL = "appendix\English_2728\English_1401\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1501 To 1600
                    playmp3.URL = "appendix\English_2728\English_1501\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1601 To 1700
                    playmp3.URL = "appendix\English_2728\English_1601\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1701 To 1800
                    playmp3.URL = "appendix\English_2728\English_1701\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1801 To 1900
                    playmp3.URL = "appendix\English_2728\English_1801\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 1901 To 2000
                    playmp3.URL = "appendix\English_2728\English_1901\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2001 To 2100
                    playmp3.URL = "appendix\English_2728\English_2001\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2101 To 2200
                    playmp3.URL = "appendix\English_2728\English_2101\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2201 To 2300
                    playmp3.URL = "appendix\English_2728\English_2201\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2301 To 2400
                    playmp3.URL = "appendix\English_2728\English_2301\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2401 To 2500
                    playmp3.URL = "appendix\English_2728\English_2401\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2501 To 2600
                    playmp3.URL = "appendix\English_2728\English_2501\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2601 To 2700
                    playmp3.URL = "appendix\English_2728\English_2601\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
                Case 2701 To 2800
                    playmp3.URL = "appendix\English_2728\English_2701\" + DGV_2728.Item(1, index).Value.ToString() + ".mp3"
            End Select
            ' Labels are set after the URL; a cell whose Value is Nothing makes ToString throw,
            ' and the message then shows in the English label.
            Lbl_show_English.Text = DGV_2728.Item(1, index).Value.ToString()
            Lbl_show_Chinese.Text = DGV_2728.Item(2, index).Value.ToString()
        Catch ex As Exception
            Lbl_show_English.Text = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Speaks the current cell of the 2728 grid through Play_voice.
    ''' </summary>
    Private Sub Play_voice_English_2728()
        Try
            Dim Select_index As Integer = DGV_2728.CurrentCellAddress.Y
            ' position_x records the column, which Play_voice uses to choose between number,
            ' English and Chinese; the other grids' methods set this same field.
            position_x = DGV_2728.CurrentCellAddress.X
            Lbl_Index.Text = DGV_2728.CurrentCellAddress.Y
            ' Both labels must be filled before Play_voice runs, because it speaks the label text
            ' rather than reading the grid.
            Lbl_show_English.Text = DGV_2728.Item(1, Select_index).Value.ToString()
            Lbl_show_Chinese.Text = DGV_2728.Item(2, Select_index).Value.ToString()
            Play_voice()
        Catch ex As Exception
            ' A failure, such as a cell whose Value is Nothing, disables the 2728 timer so
            ' autoplay stops on a row that cannot be read.
            Timer_autoplay_2728.Enabled = False
            Lbl_show_English.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the 2728 grid, a click here speaks whatever the state of Timer_autoplay_115.
    ''' </summary>
    Private Sub DGV_English_Everyday115_MouseUp(sender As Object, e As MouseEventArgs) Handles DGV_English_Everyday115.MouseUp
        Lbl_Index.Text = DGV_English_Everyday115.CurrentCellAddress.Y
        Current_count = Val(Lbl_Index.Text)
        Play_voice_English_Everyday115()
    End Sub

    ''' <summary>
    ''' Same arrow-key rule as the 2728 grid, without an autoplay check.
    ''' </summary>
    Private Sub DGV_English_Everyday115_KeyUp(sender As Object, e As KeyEventArgs) Handles DGV_English_Everyday115.KeyUp
        Lbl_Index.Text = DGV_English_Everyday115.CurrentCellAddress.Y
        Current_count = Val(Lbl_Index.Text)
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            Play_voice_English_Everyday115()
        End If

        Lbl_key_num.Text = e.KeyCode
    End Sub

    ''' <summary>
    ''' Fills the labels from the current row of the everyday grid, then speaks through Play_voice.
    ''' </summary>
    Private Sub Play_voice_English_Everyday115()
        Try
            Dim Select_index As Integer = DGV_English_Everyday115.CurrentCellAddress.Y
            position_x = DGV_English_Everyday115.CurrentCellAddress.X
            Lbl_Index.Text = DGV_English_Everyday115.CurrentCellAddress.Y
            Lbl_show_English.Text = DGV_English_Everyday115.Item(1, Select_index).Value.ToString()
            Lbl_show_Chinese.Text = DGV_English_Everyday115.Item(2, Select_index).Value.ToString()
            Play_voice()
        Catch ex As Exception
            ' Stops the 115 autoplay and clears the Chinese label so it does not keep the previous
            ' row's text beside the error.
            Timer_autoplay_115.Enabled = False
            Lbl_show_English.Text = ex.Message
            Lbl_show_Chinese.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Practice version of the same steps; the catch stops no timer and leaves the Chinese label as
    ''' it was.
    ''' </summary>
    Private Sub Play_voice_English_Practise()
        Try
            Dim 目前格子列 As Integer = DGV_Practise.CurrentCellAddress.Y
            position_x = DGV_Practise.CurrentCellAddress.X
            '顯示的資料 
            Lbl_Index.Text = DGV_Practise.CurrentCellAddress.Y
            Lbl_show_English.Text = DGV_Practise.Item(1, 目前格子列).Value.ToString()
            Lbl_show_Chinese.Text = DGV_Practise.Item(2, 目前格子列).Value.ToString()
            ' Rows with empty Chinese text pass an empty string to SpeakAsync when column 2 is
            ' current.
            Play_voice()
        Catch ex As Exception

            Lbl_show_English.Text = ex.Message

        End Try
    End Sub

    ''' <summary>
    ''' Only arrow keys speak; the index labels and Current_count update on every key.
    ''' </summary>
    Private Sub DGV_Practise_KeyUp(sender As Object, e As KeyEventArgs) Handles DGV_Practise.KeyUp
        Lbl_Index.Text = DGV_Practise.CurrentCellAddress.Y
        Current_count = Val(Lbl_Index.Text)
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            Play_voice_English_Practise()
        End If
        Lbl_key_num.Text = e.KeyCode
    End Sub

    ''' <summary>
    ''' A click always speaks the current cell.
    ''' </summary>
    Private Sub DGV_Practise_MouseUp(sender As Object, e As MouseEventArgs) Handles DGV_Practise.MouseUp
        Lbl_Index.Text = DGV_Practise.CurrentCellAddress.Y
        Current_count = Val(Lbl_Index.Text)
        Play_voice_English_Practise()
    End Sub
    ''' <summary>
    ''' Column 0 speaks the row number, column 1 the English label and column 2 the Chinese label;
    ''' any other position_x, such as -1 with no current cell, speaks nothing.
    ''' </summary>
    Private Sub Play_voice()
        Try
            '0->1->2==> index -> english -> chinese

            If position_x = 0 Then
                ' The row number is always read with Zira, whatever radio button is checked.
                synthesizer.SelectVoice("Microsoft Zira Desktop")
                synthesizer.SpeakAsync(Lbl_Index.Text)
            End If

            If position_x = 1 Then
                ' Only the Male button changes the English voice; Female, Neutral and Mark all
                ' fall back to Zira here, unlike in the stop handlers.
                If Rbn_Gender_Male.Checked = True Then
                    synthesizer.SelectVoice("Microsoft David Desktop")
                Else
                    synthesizer.SelectVoice("Microsoft Zira Desktop")
                End If
                synthesizer.SpeakAsync(Lbl_show_English.Text)
            End If

            If position_x = 2 Then
                ' Chinese text is always read with Hanhan.
                synthesizer.SelectVoice("Microsoft Hanhan Desktop")
                synthesizer.SpeakAsync(Lbl_show_Chinese.Text)
            End If

        Catch ex As Exception
            ' A failed SelectVoice or SpeakAsync disables both autoplay timers before the modal
            ' message box appears.
            Timer_autoplay_2728.Enabled = False
            Timer_autoplay_115.Enabled = False
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
