Imports System.Reflection

''' <summary>
''' Form_31's jobs on its default instance: speech goes through the espeak-ng stand-in, the lists come
''' from appendix\English_2728.csv and the form's own arrays.
''' </summary>
Public Class Form_31_EnglishTests
    ''' <summary>
    ''' Returns the shared default instance, so the lists, the selected tab and the counters carry
    ''' over between tests.
    ''' </summary>
    Private Shared Function Form() As Form_31_English
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_31_English
        f.Show()
        Return f
    End Function

    ''' <summary>Calls one of the form's private event handlers, as the grid or button raises it.</summary>
    Private Shared Sub Raise(f As Form_31_English, handler As String, e As EventArgs)
        ' Passes Nothing as the sender, so these handlers are reached only through the event
        ' arguments and the current cell.
        GetType(Form_31_English).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, e})
    End Sub

    Private Shared Function Errors() As Integer
        ' Tests note the count before and after a job, so any new Error message fails them. The
        ' list is read under a lock.
        SyncLock Ui.Messages
            Return Ui.Messages.Where(Function(m) m.StartsWith("Error")).Count
        End SyncLock
    End Function

    <Fact>
    Public Sub SpeaksTypedTextWithVoiceRatePauseResumeStop()
        Ui.Run(Sub()
                   Dim f = Form(), before = Errors()
                   f.TextBox1.Text = "Hello world"
                   f.Rbn_Gender_Male.Checked = True
                   f.NumUD_Rate.Value = 3
                   ' The private synthesizer is read late-bound, to check that the rate box is
                   ' applied at once.
                   Dim synth = GetType(Form_31_English).GetField("synthesizer", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                   Assert.Equal(3, synth.Rate)
                   f.Btn_voice.PerformClick()
                   ' The spoken text runs on the background worker, and its end is waited for
                   ' before pause is tried.
                   Assert.True(Ui.PumpUntil(Function() Not f.BkWorker.IsBusy, 3000))
                   f.Btn_pause.PerformClick()
                   ' Pausing disables the speak button, and resuming enables it again.
                   Assert.False(f.Btn_voice.Enabled)
                   f.Btn_Resume.PerformClick()
                   Assert.True(f.Btn_voice.Enabled)
                   f.Btn_Stop.PerformClick()
                   f.Rbn_Gender_Female.Checked = True
                   Assert.Equal(before, Errors())
               End Sub)
    End Sub

    <Fact>
    Public Sub ListsSpeakTheRowClickedOrReached()
        Ui.Run(Sub()
                   Dim f = Form(), before = Errors()
                   f.TabControl1.SelectedIndex = 1
                   ' Tab 1 holds the 2728 list. Clicking row 2 fills both labels from that row.
                   f.DGV_2728.CurrentCell = f.DGV_2728.Item(1, 2)
                   Raise(f, "DGV_English_2728_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                   Assert.Equal("How are you?", f.Lbl_show_English.Text)
                   Assert.Equal("你好嗎", f.Lbl_show_Chinese.Text)
                   ' The current cell is in column 2, yet the English label still shows the row's
                   ' text. The handler goes by the row.
                   f.DGV_2728.CurrentCell = f.DGV_2728.Item(2, 6)
                   Raise(f, "DGV_English_2728_KeyUp", New KeyEventArgs(Keys.Down))
                   Assert.Equal("I am hungry.", f.Lbl_show_English.Text)
                   f.TabControl1.SelectedIndex = 2
                   f.DGV_English_Everyday115.CurrentCell = f.DGV_English_Everyday115.Item(1, 1)
                   Raise(f, "DGV_English_Everyday115_KeyUp", New KeyEventArgs(Keys.Up))
                   ' An Up key on the everyday list shows the current row's English cell.
                   Assert.Equal(f.DGV_English_Everyday115.Item(1, 1).Value, f.Lbl_show_English.Text)
                   f.TabControl1.SelectedIndex = 3
                   f.DGV_Practise.CurrentCell = f.DGV_Practise.Item(0, 1)
                   Raise(f, "DGV_Practise_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                   ' On the practise tab, the index label gives the clicked row number.
                   Assert.Equal("1", f.Lbl_Index.Text)
                   Assert.Equal("Treasury Yields", f.Lbl_show_English.Text)
                   Assert.Equal(before, Errors())
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoplayStepsAndStops()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.TabControl1.SelectedIndex = 1
                   f.DGV_2728.CurrentCell = f.DGV_2728.Item(1, 3)
                   Raise(f, "DGV_English_2728_KeyUp", New KeyEventArgs(Keys.Home)) ' moves the count without speaking
                   f.Timer_autoplay_2728.Interval = 100 ' the first step comes sooner than the form's 3.8 s
                   f.Btn_Auto_2728.PerformClick()
                   ' The autoplay starts from the count set by Home at row 3 and reaches row 4
                   ' within 2 s.
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_show_English.Text = "See you tomorrow.", 2000))
                   Assert.Equal("4", f.Lbl_Index.Text)
                   f.Btn_stop_wav.PerformClick()
                   ' The stop button turns the autoplay timer off.
                   Assert.False(f.Timer_autoplay_2728.Enabled)
                   f.TabControl1.SelectedIndex = 2
                   f.Timer_autoplay_115.Interval = 100
                   f.Btn_Auto_115.PerformClick()
                   ' The everyday list's autoplay must reach row 5 within 2 s.
                   Assert.True(Ui.PumpUntil(Function() f.Lbl_show_English.Text = f.DGV_English_Everyday115.Item(1, 5).Value, 2000))
                   f.Btn_Stop_115.PerformClick()
                   Assert.False(f.Timer_autoplay_115.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchSpeaksTheHit()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.TabControl1.SelectedIndex = 1
                   f.TextBox2.Text = "hungry"
                   Dim n = Ui.Messages.Count
                   f.btnSearch.PerformClick() ' the "continue?" box is closed, which ends the search
                   Assert.Equal("6", f.Lbl_Index.Text)
                   Assert.Equal("我餓了", f.Lbl_show_Chinese.Text)
                   ' The search posts a message of its own, checked by its opening characters.
                   Assert.Contains(Ui.Messages.Skip(n), Function(m) m.StartsWith("搜尋"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportThenImportCsv()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.Btn_Export.PerformClick()
                   Dim saved = IO.File.ReadAllLines(IO.Path.Combine("save", "English.csv"))
                   ' The whole list is written, and the first 8 lines must match the shipped file
                   ' line for line.
                   Assert.Equal(2731, saved.Length)
                   ' The shipped list is in the layout the export writes.
                   Assert.Equal(IO.File.ReadAllLines(IO.Path.Combine("appendix", "English_2728.csv")), saved.Take(8))
                   f.DGV_2728.Item(1, 1).Value = "changed"
                   f.Btn_Readcsv_2728.Visible = True
                   ' The hidden read button is shown and clicked, so the file reloads the grid and
                   ' undoes the edited cell.
                   f.Btn_Readcsv_2728.PerformClick()
                   Assert.Equal("Good morning.", f.DGV_2728.Item(1, 1).Value)
                   ' After the reload the index label reads 1500.
                   Assert.Equal("1500", f.Lbl_Index.Text)
                   ' A file holding only the two header lines shows the error and leaves the list visible.
                   f.TabControl1.SelectedIndex = 1
                   IO.File.WriteAllLines(IO.Path.Combine("save", "English.csv"), saved.Take(2))
                   Dim before = Errors()
                   f.Btn_Readcsv_2728.PerformClick()
                   f.Btn_Export.PerformClick() ' writes the whole list back
                   ' Exactly one new Error message comes from the short file, and the export after
                   ' it adds none.
                   Assert.Equal(before + 1, Errors())
                   Assert.True(f.DGV_2728.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub VolumeButtonsSendAndRepeatWhileHeld()
        Ui.Run(Sub()
                   Dim f = Form(), before = Errors()
                   f.BtnUp.PerformClick()
                   f.BtnDown.PerformClick()
                   f.BtnMute.PerformClick()
                   f.BtnZero.PerformClick()
                   ' Holding the button starts the repeat timer. Releasing it after 250 ms stops
                   ' the timer.
                   Raise(f, "BtnUp_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                   Assert.True(f.Timer_volume_up.Enabled)
                   Ui.Pump(250)
                   Raise(f, "BtnUp_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                   Assert.False(f.Timer_volume_up.Enabled)
                   Assert.Equal(before, Errors())
               End Sub)
    End Sub
End Class
