Imports System.Reflection

''' <summary>
''' The start form's jobs on the default instances, as the program's start shows it (working
''' directory = the build output, where appendix\ lies).
''' </summary>
Public Class Form_00_indexTests
    ''' <summary>
    ''' Returns the shared default instance, so every test here works on the same form and sees the
    ''' state earlier tests left. The first call moves the working directory to the build output
    ''' before Show, because the form's load reads files from appendix\ by relative path. Later
    ''' calls find the form visible and skip both steps.
    ''' </summary>
    Friend Shared Function Index() As Form_00_index
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_00_index
        If Not f.Visible Then
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
            f.Show()
        End If
        Return f
    End Function

    ''' <summary>
    ''' PerformClick raises Click only, so the held-button test calls the protected OnMouseDown or
    ''' OnMouseUp by reflection. The event is a left-button single click at (5, 5) with no wheel
    ''' delta.
    ''' </summary>
    Private Shared Sub Mouse(b As Button, name As String)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    <Fact>
    Public Sub LauncherButtonsOpenTheirForms()
        Ui.Run(Sub()
                   Dim f = Index()
                   ' Each entry is "button name:form type name". The last three buttons all open
                   ' Form_02_Binary_Main, and their order matters to the tab checks after the
                   ' loop.
                   Dim map = {"Btn_FormComPortAllmode01:Form_01_ComPortAllmode01", "Btn_ComportBinary:Form_02_Binary_Main",
                       "Btn_MdRtuForm01:Form_03_ModbusRtu01", "Btn_MdAsciiForm01:Form_04_ModbusAscii01", "Btn_MdTcpForm01:Form_05_ModbusTcp01",
                       "Btn_MitsubishiFX3UForm:Form_06_MitsubishiFX3U", "Btn_FX3UENETADP:Form_07_FX3UENETADP", "Btn_MitsubishiFXForm:Form_08_MitsubishiFX",
                       "Btn_Net:Form_09_PCinformation", "Btn_ARP:Form_10_CMD", "Btn_Scan_fast_IP:Form_11_ScanIP_fast", "Btn_Windows_tool:Form_12_Windows_tools",
                       "Btn_PanasonicOpiuForm:Form_88_PanasonicTwoWay", "Btn_English:Form_31_English", "Btn_TCP:Form_41_TCP",
                       "Btn_AcuPoint:Form_68_Acupoint", "Btn_PanasonicPLCForm:Form_21_PanasonicPlc", "Btn_XML:Form_91_XMLtest",
                       "Btn_GoogleMap:Form_GoogleMap01", "Btn_PELLATIXForm:Form_99_PELLATIX", "Btn_StringForm:Form_String",
                       "Btn_goodinfo:Form_stock_goodinfo", "Btn_Chart01:Form_Chart01", "Btn_ZhenZhanForm:Form_02_Binary_Main", "Btn_HD200MForm:Form_02_Binary_Main"}
                   For Each pair In map
                       Dim p = pair.Split(":"c)
                       ' Find searches nested containers too, and indexing (0) throws if no button
                       ' has that name, which fails the test.
                       Dim b = CType(f.Controls.Find(p(0), True)(0), Button)
                       b.Visible = True ' the buttons behind the allow-list are shown directly
                       b.PerformClick()
                       ' The target is matched by type name among the open forms, and First throws
                       ' if the click opened none.
                       Dim target = Application.OpenForms.Cast(Of Form).First(Function(x) x.GetType.Name = p(1))
                       Assert.True(target.Visible, p(0))
                       If p(1) = "Form_09_PCinformation" Then target.Close() ' stops its detect timer before it fires
                   Next
                   ' Btn_HD200MForm was the last click in the loop, so its tab is selected;
                   ' clicking Btn_ZhenZhanForm on the already open form must switch the tab.
                   Dim f2 = Global.WindowsApp1.My.MyProject.Forms.Form_02_Binary_Main
                   Assert.Same(f2.TabPage_Eikon_HD_200M, f2.TabControl1.SelectedTab)
                   f.Btn_ZhenZhanForm.PerformClick()
                   Assert.Same(f2.TabPage_ZhenZhan, f2.TabControl1.SelectedTab)
               End Sub)
    End Sub

    <Fact>
    Public Sub ColourButtonsRecolourEveryForm()
        Ui.Run(Sub()
                   Dim f = Index()
                   Dim fs = Global.WindowsApp1.My.MyProject.Forms
                   For Each b In {f.Btn_Violet, f.Btn_pink, f.Btn_SkyBlue, f.Btn_LightSteelBlue, f.Btn_Control}
                       b.PerformClick()
                       Dim c = f.BackColor
                       ' Only the start form's colour is checked against the set; the lines below
                       ' require that each other form's control took exactly that value.
                       Assert.Contains(c, {Drawing.Color.Violet, Drawing.Color.Pink, Drawing.Color.SkyBlue, Drawing.Color.LightSteelBlue, Drawing.Color.DarkGray})
                       Assert.Equal(c, fs.Form_01_ComPortAllmode01.TabPage_ComportAllMode.BackColor)
                       Assert.Equal(c, fs.Form_10_CMD.BackColor)
                       Assert.Equal(c, fs.Form_99_PELLATIX.GroupBox_PELLATIX.BackColor)
                       Assert.Equal(c, fs.Form_Chart01.GroupBox1.BackColor) ' the last line of Color_Setup
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub GreenBlinksAndLockKeysShow()
        Ui.Run(Sub()
                   Dim f = Index()
                   Dim was = f.Btn_Green.Visible
                   ' The starting visibility is recorded and any change within the 5000 limit
                   ' passes, so the test holds whether the blink starts shown or hidden. The
                   ' failure text reports the form, its timer and that starting state.
                   Assert.True(Ui.PumpUntil(Function() f.Btn_Green.Visible <> was, 5000), f.Visible & " " & f.Timer_numberInc.Enabled & " " & was)
                   Assert.Matches("Num Lock: (ON|OFF)\r?\nCaps Lock: (ON|OFF)", f.Txt_Lock.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GreenAndZeroCounterRevealButtons()
        Ui.Run(Sub()
                   Dim f = Index()
                   f.Btn_Control.PerformClick() ' hides AcuPoint, zeroes the counter
                   Assert.False(f.Btn_AcuPoint.Visible)
                   Assert.True(Ui.PumpUntil(Function() f.Btn_Green.Visible, 2500))
                   f.Btn_Green.PerformClick()
                   Assert.True(f.Btn_AcuPoint.Visible)
                   f.Btn_StringForm.Visible = False
                   ' Zeroing the counter first matters because the default instance keeps
                   ' number_test from earlier tests. Nine clicks must leave Btn_StringForm hidden;
                   ' the tenth, checked with number_test = 10, must reveal it together with
                   ' Btn_PanasonicOpiuForm.
                   For i = 1 To 9
                       f.BtnZero.PerformClick()
                   Next
                   Assert.False(f.Btn_StringForm.Visible)
                   f.BtnZero.PerformClick()
                   Assert.Equal(10, f.number_test)
                   Assert.True(f.Btn_StringForm.Visible AndAlso f.Btn_PanasonicOpiuForm.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub VolumeButtonsStepAndRepeatWhileHeld()
        Ui.Run(Sub()
                   Dim f = Index()
                   ' Single clicks step once each; only the mouse-down path starts a repeat timer,
                   ' and mouse-up must stop it, or the timer would keep running after release.
                   f.BtnUp.PerformClick()
                   f.BtnDown.PerformClick()
                   Mouse(f.BtnUp, "OnMouseDown")
                   Assert.True(f.Timer_volume_up.Enabled)
                   Ui.Pump(300) ' the held button repeats through the timer
                   Mouse(f.BtnUp, "OnMouseUp")
                   Assert.False(f.Timer_volume_up.Enabled)
                   Mouse(f.BtnDown, "OnMouseDown")
                   Assert.True(f.Timer_volume_down.Enabled)
                   Mouse(f.BtnDown, "OnMouseUp")
                   Assert.False(f.Timer_volume_down.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadShowsLogoAndKeepsTheAllowList()
        Ui.Run(Sub()
                   Dim f = Index()
                   Assert.NotNull(f.PictureBox_PELLATIX.Image)
                   ' The test expects the MAC check to fail here, which is why
                   ' LauncherButtonsOpenTheirForms shows the buttons behind the allow-list by
                   ' hand.
                   Assert.Equal(CStr(f.GetMacAddress()), f.PcMac)
                   Assert.False(f.Mac_Address_Correct)
                   Assert.Equal("PELLATIX.", f.Text)
               End Sub)
    End Sub
End Class
