''' <summary>Form_String's tabs on its default instance (its chart is the stand-in chart).</summary>
Public Class Form_StringTests
    ''' <summary>Shows the form on the tab that holds the buttons used (a hidden tab's button does not click).</summary>
    Private Shared Function Form(Optional tab As Integer = 0) As Form_String
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_String
        f.Show()
        ' The tab is chosen before returning, so the buttons the caller clicks are on the visible
        ' page.
        f.TabControl1.SelectedIndex = tab
        Return f
    End Function

    Private Shared Function Lines(t As TextBox) As String()
        ' RemoveEmptyEntries drops the empty piece after a trailing CRLF, so Last is the final
        ' written line.
        Return t.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub ArrayButtonTogglesTheLampAndFillsTheBoxes()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.Btn_Array.PerformClick()
                   ' Assert.Same compares references: the button must hold the very Image object
                   ' of PicONN.
                   Assert.Same(f.PicONN.Image, f.Btn_Array.Image)
                   Assert.EndsWith("  Hello World 4", f.TextBox104.Text)
                   ' A second click toggles the lamp back off.
                   f.Btn_Array.PerformClick()
                   Assert.Same(f.PicOFFF.Image, f.Btn_Array.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrendChartFollowsTheIndexClickCounter()
        Ui.Run(Sub()
                   ' The index form's counter drives a chart that the String form updates on its
                   ' own timer.
                   Dim index = Form_00_indexTests.Index(), f = Form()
                   index.BtnZero.PerformClick()
                   ' Taking the point count before waiting lets the pump detect exactly one new
                   ' point.
                   Dim n = index.number_test, pts = f.Chart1.Series("Series1").Points, before = pts.Count
                   Assert.True(Ui.PumpUntil(Function() pts.Count > before, 2500))
                   Assert.Equal(n, pts.Last.YValue)
                   Assert.Equal(CStr(n), f.TextBox105.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ShiftByThreeEncryptsAndDecrypts()
        Ui.Run(Sub()
                   Dim f = Form(2)
                   f.TextBox1.Text = "Hello, PLC"
                   f.Btn_Encrypt.PerformClick()
                   ' Each character code is raised by 3: 'H'→'K', ','(44)→'/'(47), ' '(32)→'#'(35)
                   ' and 'P'→'S'.
                   Assert.Equal("Khoor/#SOF", f.TextBox2.Text)
                   f.TextBox3.Text = f.TextBox2.Text
                   f.Btn_decrypt.PerformClick()
                   Assert.Equal("Hello, PLC", f.TextBox4.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BitHelpersPackBits()
        Ui.Run(Sub()
                   Dim f = Form(3)
                   f.Button1.PerformClick()
                   ' 839 decimal is 347 hex; the hex box ends each value with a space.
                   Assert.Equal("839", f.Txt_Dec.Text)
                   Assert.Equal("347 ", f.Txt_Hex.Text)
                   ' Cleared so that the box holds only this click's bytes.
                   f.Txt_BitToByte.Text = ""
                   f.Button2.PerformClick()
                   Assert.Equal("47 AB AA ", f.Txt_BitToByte.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Utf8CsvStartsWithBom()
        Ui.Run(Sub()
                   Dim f = Form(3)
                   f.Btn_utf8.PerformClick()
                   ' Picks the newest matching file in the current directory, which Ui sets to the
                   ' test output folder. It is deleted once read so runs do not pile up files.
                   Dim file = IO.Directory.GetFiles(".", "TCP_FC01_*.csv").OrderBy(Function(x) IO.File.GetLastWriteTime(x)).Last
                   Dim bytes = IO.File.ReadAllBytes(file)
                   IO.File.Delete(file)
                   ' EF BB BF is the UTF-8 byte order mark.
                   Assert.Equal({&HEF, &HBB, &HBF}, bytes.Take(3).Select(Function(b) CInt(b)))
                   ' The text is decoded after skipping the three BOM bytes.
                   Assert.StartsWith(" 測試 ,This", Text.Encoding.UTF8.GetString(bytes, 3, bytes.Length - 3))
               End Sub)
    End Sub

    <Fact>
    Public Sub TextGeneratorsWriteTheirLists()
        ' A form never shown: under Mono a shown multi-line box re-lays out its whole text on each
        ' append, which takes minutes for the 2256-line template; the handlers are called directly.
        Ui.Run(Sub()
                   Using f As New Form_String
                       ' Calls a private Click handler by name with no sender, just as a click
                       ' would.
                       Dim click = Sub(name As String) GetType(Form_String).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                       f.TextBox_Head.Text = "R"
                       click("Button_String_Click")
                       Dim s = Lines(f.TextBox_string)
                       Assert.Equal({"R0-1", "R63-4", "RG 1", "RG 127"}, {s(0), s(255), s(256), s.Last})
                       click("Btn_Alarm_String_Click")
                       s = Lines(f.Txt_Alarm_String)
                       Assert.Equal({"0", "15", "100", "1515"}, {s(0), s(15), s(16), s.Last})
                       click("S1_01_Click")
                       s = Lines(f.Txt_SS_String)
                       Assert.Equal({"50.00", "50.15", "73.15"}, {s(0), s(15), s.Last})
                       ' The handler also sets the input box to 100.
                       Assert.Equal("100", f.Txt_input.Text)
                       click("Btn_eng_String_Click")
                       s = Lines(f.Txt_eng_String)
                       ' In a VB literal a doubled quote stands for one quote character, so each
                       ' line ends in = "".
                       Assert.Equal({"str_English(1601 ) = """"", "str_Chinese(1601 ) = """"", "str_Chinese(2728 ) = """""}, {s(0), s(1), s.Last})
                   End Using
               End Sub)
    End Sub
End Class
