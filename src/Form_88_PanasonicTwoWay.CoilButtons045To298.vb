Imports System.IO.Ports


Partial Public Class Form_88_PanasonicTwoWay
    Inherits Form

    ''' <summary>
    ''' Although the method is named Click, the Handles clause wires it to MouseDown, and that
    ''' clause alone decides when it runs. It fires as soon as a mouse button goes down, before
    ''' release, even if the pointer then moves off the button. Because the parameter is declared as
    ''' EventArgs rather than MouseEventArgs, the handler cannot tell which mouse button was used,
    ''' so left, right and middle presses all act the same. A double-click produces two MouseDown
    ''' events and so two calls. Keyboard activation with Space or Enter raises Click but not
    ''' MouseDown, so it does not reach this handler.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.MouseDown
        ' The address must be stored before the call, because SetCoilOnOff takes no argument and
        ' this field is the only per-button value set here. Swapping these two lines would act on
        ' the address left over from the previous press.
        AddressPublic = 45
        ' The call runs on the UI thread within the same event as the assignment above, so no
        ' other button's handler runs between the two lines.
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Every handler below repeats the same two steps. Only the button number in the name, the
    ''' Handles target and the stored address change. When adding or copying a handler, all three
    ''' must agree, or a button will drive a different coil than its name suggests.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.MouseDown
        ' Button46 stores 46. The value equals the number in the control's name, and the whole
        ' form keeps that one-to-one rule from 45 through 298.
        AddressPublic = 46
        ' SetCoilOnOff is called with no Try block, so if it throws, the exception leaves this
        ' MouseDown handler while the field already holds 46. Any later reader of the field sees
        ' the new address even though the call did not finish.
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' A handler's place in the run is always its address minus 44. Button47 is third, since 47 −
    ''' 44 = 3, and the same sum places Button150 at 106.
    ''' </summary>
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.MouseDown
        ' The handler never reads sender, so this literal is the only link between Button47 and
        ' its address. Wiring Button47's event to another handler would make it drive that
        ' handler's number instead.
        AddressPublic = 47
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The Handles clause names the control field directly. Button48 must therefore exist as a
    ''' WithEvents field of this class under exactly that name, or the class does not compile.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.MouseDown
        AddressPublic = 48
        SetCoilOnOff()
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.MouseDown
        ' The assignment overwrites whatever the previous press left in the field without reading
        ' or combining it. Pressing Button47 and then Button49 leaves 49, not some mix of the two.
        AddressPublic = 49
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Holding the mouse button down raises MouseDown once, not repeatedly. A long press therefore
    ''' makes one call to SetCoilOnOff, the same as a short one.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.MouseDown
        AddressPublic = 50
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' A disabled button receives no mouse input in Windows Forms, so while Button51 is disabled
    ''' this handler never runs and the field keeps its last value.
    ''' </summary>
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.MouseDown
        AddressPublic = 51
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' A button with Visible set to False also gets no MouseDown. Hiding Button52 silences this
    ''' handler in the same way as disabling it.
    ''' </summary>
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.MouseDown
        AddressPublic = 52
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' If two handlers named the same control in their Handles clauses, one press would run both.
    ''' SetCoilOnOff would be called twice, and the field would end up holding whichever address was
    ''' assigned last.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.MouseDown
        AddressPublic = 53
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button54 is tenth of the 254 handlers. Together they cover every address from 45 through 298
    ''' with no number skipped or repeated, so 244 follow this one.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.MouseDown
        AddressPublic = 54
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The handlers are Private, so only the event wiring or other members of this class can reach
    ''' them, never other forms.
    ''' </summary>
    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.MouseDown
        AddressPublic = 55
        SetCoilOnOff()
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.MouseDown
        AddressPublic = 56
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Deleting Button57 from the designer without deleting this handler breaks the build, because
    ''' the Handles clause needs the field. Deleting only the handler leaves presses on Button57
    ''' with no route from here to SetCoilOnOff.
    ''' </summary>
    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.MouseDown
        AddressPublic = 57
        SetCoilOnOff()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.MouseDown
        AddressPublic = 58
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' MouseDown is raised before Click. Any Click handler attached to Button59 would run only
    ''' after release, and only after this handler has already set the address and made its call.
    ''' </summary>
    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.MouseDown
        AddressPublic = 59
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Where a handler sits in the class has no effect, because Handles binds it to its control.
    ''' Reordering or regrouping these methods changes no behaviour, as long as each name stays
    ''' unique.
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.MouseDown
        AddressPublic = 60
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' No table or index lists these handlers. A new one can go anywhere in the class without
    ''' further edits, as long as its method name, Handles target and literal agree.
    ''' </summary>
    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.MouseDown
        AddressPublic = 61
        SetCoilOnOff()
    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.MouseDown
        AddressPublic = 62
        SetCoilOnOff()
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.MouseDown
        AddressPublic = 63
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 64 is 0x40 in hexadecimal. The literals are written in decimal so each can be checked
    ''' against the control name by eye: here 64 against Button64.
    ''' </summary>
    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.MouseDown
        AddressPublic = 64
        SetCoilOnOff()
    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.MouseDown
        AddressPublic = 65
        SetCoilOnOff()
    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.MouseDown
        AddressPublic = 66
        SetCoilOnOff()
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.MouseDown
        AddressPublic = 67
        SetCoilOnOff()
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.MouseDown
        AddressPublic = 68
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The handler has no branch, so every MouseDown that reaches it ends in a call to
    ''' SetCoilOnOff. Nothing here can skip or delay the call.
    ''' </summary>
    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.MouseDown
        AddressPublic = 69
        SetCoilOnOff()
    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.MouseDown
        AddressPublic = 70
        SetCoilOnOff()
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.MouseDown
        AddressPublic = 71
        SetCoilOnOff()
    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.MouseDown
        AddressPublic = 72
        SetCoilOnOff()
    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.MouseDown
        AddressPublic = 73
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button74 is at place 30 (74 − 44). Checking a few places this way is a quick test that no
    ''' handler was dropped or duplicated in the run.
    ''' </summary>
    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.MouseDown
        AddressPublic = 74
        SetCoilOnOff()
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.MouseDown
        AddressPublic = 75
        SetCoilOnOff()
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.MouseDown
        AddressPublic = 76
        SetCoilOnOff()
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.MouseDown
        AddressPublic = 77
        SetCoilOnOff()
    End Sub

    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.MouseDown
        AddressPublic = 78
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The handler changes no property of Button79 itself. Any change in how the button looks after
    ''' a press comes from outside this method.
    ''' </summary>
    Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.MouseDown
        AddressPublic = 79
        SetCoilOnOff()
    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.MouseDown
        AddressPublic = 80
        SetCoilOnOff()
    End Sub

    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.MouseDown
        AddressPublic = 81
        SetCoilOnOff()
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.MouseDown
        AddressPublic = 82
        SetCoilOnOff()
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.MouseDown
        AddressPublic = 83
        SetCoilOnOff()
    End Sub

    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.MouseDown
        AddressPublic = 84
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Pressing Button85 twice stores 85 twice and calls SetCoilOnOff twice. The field does not
    ''' change between the calls, because each handler writes a constant.
    ''' </summary>
    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.MouseDown
        AddressPublic = 85
        SetCoilOnOff()
    End Sub

    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.MouseDown
        AddressPublic = 86
        SetCoilOnOff()
    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.MouseDown
        AddressPublic = 87
        SetCoilOnOff()
    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.MouseDown
        AddressPublic = 88
        SetCoilOnOff()
    End Sub

    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.MouseDown
        AddressPublic = 89
        SetCoilOnOff()
    End Sub

    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.MouseDown
        AddressPublic = 90
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Creating a new handler by copying this one needs three edits. Forgetting to rename the
    ''' method gives a duplicate member and a compile error. Forgetting the Handles target or the
    ''' literal still compiles but wires the wrong control or coil.
    ''' </summary>
    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.MouseDown
        AddressPublic = 91
        SetCoilOnOff()
    End Sub

    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.MouseDown
        AddressPublic = 92
        SetCoilOnOff()
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.MouseDown
        AddressPublic = 93
        SetCoilOnOff()
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.MouseDown
        AddressPublic = 94
        SetCoilOnOff()
    End Sub

    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.MouseDown
        AddressPublic = 95
        SetCoilOnOff()
    End Sub

    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.MouseDown
        AddressPublic = 96
        SetCoilOnOff()
    End Sub

    Private Sub Button97_Click(sender As Object, e As EventArgs) Handles Button97.MouseDown
        AddressPublic = 97
        SetCoilOnOff()
    End Sub

    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.MouseDown
        AddressPublic = 98
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button99 is the last two-digit address in the run, at place 55.
    ''' </summary>
    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.MouseDown
        AddressPublic = 99
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button100 is at place 56, and 100 is 0x64. From here the literals have three decimal digits,
    ''' and the names follow the same pattern with no padding.
    ''' </summary>
    Private Sub Button100_Click(sender As Object, e As EventArgs) Handles Button100.MouseDown
        AddressPublic = 100
        SetCoilOnOff()
    End Sub

    Private Sub Button101_Click(sender As Object, e As EventArgs) Handles Button101.MouseDown
        AddressPublic = 101
        SetCoilOnOff()
    End Sub

    Private Sub Button102_Click(sender As Object, e As EventArgs) Handles Button102.MouseDown
        AddressPublic = 102
        SetCoilOnOff()
    End Sub

    Private Sub Button103_Click(sender As Object, e As EventArgs) Handles Button103.MouseDown
        AddressPublic = 103
        SetCoilOnOff()
    End Sub

    Private Sub Button104_Click(sender As Object, e As EventArgs) Handles Button104.MouseDown
        AddressPublic = 104
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The call runs on the UI thread. If SetCoilOnOff takes time, the form cannot repaint or
    ''' handle other presses until it returns.
    ''' </summary>
    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.MouseDown
        AddressPublic = 105
        SetCoilOnOff()
    End Sub

    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.MouseDown
        AddressPublic = 106
        SetCoilOnOff()
    End Sub

    Private Sub Button107_Click(sender As Object, e As EventArgs) Handles Button107.MouseDown
        AddressPublic = 107
        SetCoilOnOff()
    End Sub

    Private Sub Button108_Click(sender As Object, e As EventArgs) Handles Button108.MouseDown
        AddressPublic = 108
        SetCoilOnOff()
    End Sub

    Private Sub Button109_Click(sender As Object, e As EventArgs) Handles Button109.MouseDown
        AddressPublic = 109
        SetCoilOnOff()
    End Sub

    Private Sub Button110_Click(sender As Object, e As EventArgs) Handles Button110.MouseDown
        AddressPublic = 110
        SetCoilOnOff()
    End Sub

    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.MouseDown
        AddressPublic = 111
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The handler is an ordinary Sub and returns nothing. The field it writes is the only state
    ''' this method touches directly.
    ''' </summary>
    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.MouseDown
        AddressPublic = 112
        SetCoilOnOff()
    End Sub

    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.MouseDown
        AddressPublic = 113
        SetCoilOnOff()
    End Sub

    Private Sub Button114_Click(sender As Object, e As EventArgs) Handles Button114.MouseDown
        AddressPublic = 114
        SetCoilOnOff()
    End Sub

    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.MouseDown
        AddressPublic = 115
        SetCoilOnOff()
    End Sub

    Private Sub Button116_Click(sender As Object, e As EventArgs) Handles Button116.MouseDown
        AddressPublic = 116
        SetCoilOnOff()
    End Sub

    Private Sub Button117_Click(sender As Object, e As EventArgs) Handles Button117.MouseDown
        AddressPublic = 117
        SetCoilOnOff()
    End Sub

    Private Sub Button118_Click(sender As Object, e As EventArgs) Handles Button118.MouseDown
        AddressPublic = 118
        SetCoilOnOff()
    End Sub

    Private Sub Button119_Click(sender As Object, e As EventArgs) Handles Button119.MouseDown
        AddressPublic = 119
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button120 is at place 76. The five handlers from Button116 through Button120 store 116 to
    ''' 120 in order, which shows the one-step pattern holds through the middle of the run.
    ''' </summary>
    Private Sub Button120_Click(sender As Object, e As EventArgs) Handles Button120.MouseDown
        AddressPublic = 120
        SetCoilOnOff()
    End Sub

    Private Sub Button121_Click(sender As Object, e As EventArgs) Handles Button121.MouseDown
        AddressPublic = 121
        SetCoilOnOff()
    End Sub

    Private Sub Button122_Click(sender As Object, e As EventArgs) Handles Button122.MouseDown
        AddressPublic = 122
        SetCoilOnOff()
    End Sub

    Private Sub Button123_Click(sender As Object, e As EventArgs) Handles Button123.MouseDown
        AddressPublic = 123
        SetCoilOnOff()
    End Sub

    Private Sub Button124_Click(sender As Object, e As EventArgs) Handles Button124.MouseDown
        AddressPublic = 124
        SetCoilOnOff()
    End Sub

    Private Sub Button125_Click(sender As Object, e As EventArgs) Handles Button125.MouseDown
        AddressPublic = 125
        SetCoilOnOff()
    End Sub

    Private Sub Button126_Click(sender As Object, e As EventArgs) Handles Button126.MouseDown
        AddressPublic = 126
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 127 is 0x7F, the largest value whose top bit is clear in 8 bits. Button127 sits at place 83.
    ''' </summary>
    Private Sub Button127_Click(sender As Object, e As EventArgs) Handles Button127.MouseDown
        AddressPublic = 127
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 128 is 0x80, which is 2 to the power 7. Button128 is at place 84 and stores it unchanged,
    ''' exactly like its neighbours.
    ''' </summary>
    Private Sub Button128_Click(sender As Object, e As EventArgs) Handles Button128.MouseDown
        AddressPublic = 128
        SetCoilOnOff()
    End Sub

    Private Sub Button129_Click(sender As Object, e As EventArgs) Handles Button129.MouseDown
        AddressPublic = 129
        SetCoilOnOff()
    End Sub

    Private Sub Button130_Click(sender As Object, e As EventArgs) Handles Button130.MouseDown
        AddressPublic = 130
        SetCoilOnOff()
    End Sub

    Private Sub Button131_Click(sender As Object, e As EventArgs) Handles Button131.MouseDown
        AddressPublic = 131
        SetCoilOnOff()
    End Sub

    Private Sub Button132_Click(sender As Object, e As EventArgs) Handles Button132.MouseDown
        AddressPublic = 132
        SetCoilOnOff()
    End Sub

    Private Sub Button133_Click(sender As Object, e As EventArgs) Handles Button133.MouseDown
        AddressPublic = 133
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Each handler assigns a constant, so the field's value after any press depends only on which
    ''' control was pressed, not on earlier presses or timing.
    ''' </summary>
    Private Sub Button134_Click(sender As Object, e As EventArgs) Handles Button134.MouseDown
        AddressPublic = 134
        SetCoilOnOff()
    End Sub

    Private Sub Button135_Click(sender As Object, e As EventArgs) Handles Button135.MouseDown
        AddressPublic = 135
        SetCoilOnOff()
    End Sub

    Private Sub Button136_Click(sender As Object, e As EventArgs) Handles Button136.MouseDown
        AddressPublic = 136
        SetCoilOnOff()
    End Sub

    Private Sub Button137_Click(sender As Object, e As EventArgs) Handles Button137.MouseDown
        AddressPublic = 137
        SetCoilOnOff()
    End Sub

    Private Sub Button138_Click(sender As Object, e As EventArgs) Handles Button138.MouseDown
        AddressPublic = 138
        SetCoilOnOff()
    End Sub

    Private Sub Button139_Click(sender As Object, e As EventArgs) Handles Button139.MouseDown
        AddressPublic = 139
        SetCoilOnOff()
    End Sub

    Private Sub Button140_Click(sender As Object, e As EventArgs) Handles Button140.MouseDown
        AddressPublic = 140
        SetCoilOnOff()
    End Sub

    Private Sub Button141_Click(sender As Object, e As EventArgs) Handles Button141.MouseDown
        AddressPublic = 141
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The field keeps 141 after this handler returns. It changes only when another assignment
    ''' replaces it, such as the next button press.
    ''' </summary>
    Private Sub Button142_Click(sender As Object, e As EventArgs) Handles Button142.MouseDown
        AddressPublic = 142
        SetCoilOnOff()
    End Sub

    Private Sub Button143_Click(sender As Object, e As EventArgs) Handles Button143.MouseDown
        AddressPublic = 143
        SetCoilOnOff()
    End Sub

    Private Sub Button144_Click(sender As Object, e As EventArgs) Handles Button144.MouseDown
        AddressPublic = 144
        SetCoilOnOff()
    End Sub

    Private Sub Button145_Click(sender As Object, e As EventArgs) Handles Button145.MouseDown
        AddressPublic = 145
        SetCoilOnOff()
    End Sub

    Private Sub Button146_Click(sender As Object, e As EventArgs) Handles Button146.MouseDown
        AddressPublic = 146
        SetCoilOnOff()
    End Sub

    Private Sub Button147_Click(sender As Object, e As EventArgs) Handles Button147.MouseDown
        AddressPublic = 147
        SetCoilOnOff()
    End Sub

    Private Sub Button148_Click(sender As Object, e As EventArgs) Handles Button148.MouseDown
        AddressPublic = 148
        SetCoilOnOff()
    End Sub

    Private Sub Button149_Click(sender As Object, e As EventArgs) Handles Button149.MouseDown
        AddressPublic = 149
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button150 is at place 106. Counting from either end works as a check: 298 − 150 = 148
    ''' handlers follow it.
    ''' </summary>
    Private Sub Button150_Click(sender As Object, e As EventArgs) Handles Button150.MouseDown
        AddressPublic = 150
        SetCoilOnOff()
    End Sub

    Private Sub Button151_Click(sender As Object, e As EventArgs) Handles Button151.MouseDown
        AddressPublic = 151
        SetCoilOnOff()
    End Sub

    Private Sub Button152_Click(sender As Object, e As EventArgs) Handles Button152.MouseDown
        AddressPublic = 152
        SetCoilOnOff()
    End Sub

    Private Sub Button153_Click(sender As Object, e As EventArgs) Handles Button153.MouseDown
        AddressPublic = 153
        SetCoilOnOff()
    End Sub

    Private Sub Button154_Click(sender As Object, e As EventArgs) Handles Button154.MouseDown
        AddressPublic = 154
        SetCoilOnOff()
    End Sub

    Private Sub Button155_Click(sender As Object, e As EventArgs) Handles Button155.MouseDown
        AddressPublic = 155
        SetCoilOnOff()
    End Sub

    Private Sub Button156_Click(sender As Object, e As EventArgs) Handles Button156.MouseDown
        AddressPublic = 156
        SetCoilOnOff()
    End Sub

    Private Sub Button157_Click(sender As Object, e As EventArgs) Handles Button157.MouseDown
        AddressPublic = 157
        SetCoilOnOff()
    End Sub

    Private Sub Button158_Click(sender As Object, e As EventArgs) Handles Button158.MouseDown
        AddressPublic = 158
        SetCoilOnOff()
    End Sub

    Private Sub Button159_Click(sender As Object, e As EventArgs) Handles Button159.MouseDown
        AddressPublic = 159
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 160 is 0xA0. Like every address in the run, it reaches SetCoilOnOff only through the field,
    ''' never as an argument.
    ''' </summary>
    Private Sub Button160_Click(sender As Object, e As EventArgs) Handles Button160.MouseDown
        AddressPublic = 160
        SetCoilOnOff()
    End Sub

    Private Sub Button161_Click(sender As Object, e As EventArgs) Handles Button161.MouseDown
        AddressPublic = 161
        SetCoilOnOff()
    End Sub

    Private Sub Button162_Click(sender As Object, e As EventArgs) Handles Button162.MouseDown
        AddressPublic = 162
        SetCoilOnOff()
    End Sub

    Private Sub Button163_Click(sender As Object, e As EventArgs) Handles Button163.MouseDown
        AddressPublic = 163
        SetCoilOnOff()
    End Sub

    Private Sub Button164_Click(sender As Object, e As EventArgs) Handles Button164.MouseDown
        AddressPublic = 164
        SetCoilOnOff()
    End Sub

    Private Sub Button165_Click(sender As Object, e As EventArgs) Handles Button165.MouseDown
        AddressPublic = 165
        SetCoilOnOff()
    End Sub

    Private Sub Button166_Click(sender As Object, e As EventArgs) Handles Button166.MouseDown
        AddressPublic = 166
        SetCoilOnOff()
    End Sub

    Private Sub Button167_Click(sender As Object, e As EventArgs) Handles Button167.MouseDown
        AddressPublic = 167
        SetCoilOnOff()
    End Sub

    Private Sub Button168_Click(sender As Object, e As EventArgs) Handles Button168.MouseDown
        AddressPublic = 168
        SetCoilOnOff()
    End Sub

    Private Sub Button169_Click(sender As Object, e As EventArgs) Handles Button169.MouseDown
        AddressPublic = 169
        SetCoilOnOff()
    End Sub

    Private Sub Button170_Click(sender As Object, e As EventArgs) Handles Button170.MouseDown
        AddressPublic = 170
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button171 is at place 127, and Button172 at 128. The run of 254 handlers splits into two
    ''' halves of 127 between these two.
    ''' </summary>
    Private Sub Button171_Click(sender As Object, e As EventArgs) Handles Button171.MouseDown
        AddressPublic = 171
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button172 opens the upper half of the run, 172 through 298, which is 298 − 172 + 1 = 127
    ''' handlers.
    ''' </summary>
    Private Sub Button172_Click(sender As Object, e As EventArgs) Handles Button172.MouseDown
        AddressPublic = 172
        SetCoilOnOff()
    End Sub

    Private Sub Button173_Click(sender As Object, e As EventArgs) Handles Button173.MouseDown
        AddressPublic = 173
        SetCoilOnOff()
    End Sub

    Private Sub Button174_Click(sender As Object, e As EventArgs) Handles Button174.MouseDown
        AddressPublic = 174
        SetCoilOnOff()
    End Sub

    Private Sub Button175_Click(sender As Object, e As EventArgs) Handles Button175.MouseDown
        AddressPublic = 175
        SetCoilOnOff()
    End Sub

    Private Sub Button176_Click(sender As Object, e As EventArgs) Handles Button176.MouseDown
        AddressPublic = 176
        SetCoilOnOff()
    End Sub

    Private Sub Button177_Click(sender As Object, e As EventArgs) Handles Button177.MouseDown
        AddressPublic = 177
        SetCoilOnOff()
    End Sub

    Private Sub Button178_Click(sender As Object, e As EventArgs) Handles Button178.MouseDown
        AddressPublic = 178
        SetCoilOnOff()
    End Sub

    Private Sub Button179_Click(sender As Object, e As EventArgs) Handles Button179.MouseDown
        AddressPublic = 179
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' An exception from SetCoilOnOff would leave 180 in the field, because the assignment has
    ''' already run when the call starts.
    ''' </summary>
    Private Sub Button180_Click(sender As Object, e As EventArgs) Handles Button180.MouseDown
        AddressPublic = 180
        SetCoilOnOff()
    End Sub

    Private Sub Button181_Click(sender As Object, e As EventArgs) Handles Button181.MouseDown
        AddressPublic = 181
        SetCoilOnOff()
    End Sub

    Private Sub Button182_Click(sender As Object, e As EventArgs) Handles Button182.MouseDown
        AddressPublic = 182
        SetCoilOnOff()
    End Sub

    Private Sub Button183_Click(sender As Object, e As EventArgs) Handles Button183.MouseDown
        AddressPublic = 183
        SetCoilOnOff()
    End Sub

    Private Sub Button184_Click(sender As Object, e As EventArgs) Handles Button184.MouseDown
        AddressPublic = 184
        SetCoilOnOff()
    End Sub

    Private Sub Button185_Click(sender As Object, e As EventArgs) Handles Button185.MouseDown
        AddressPublic = 185
        SetCoilOnOff()
    End Sub

    Private Sub Button186_Click(sender As Object, e As EventArgs) Handles Button186.MouseDown
        AddressPublic = 186
        SetCoilOnOff()
    End Sub

    Private Sub Button187_Click(sender As Object, e As EventArgs) Handles Button187.MouseDown
        AddressPublic = 187
        SetCoilOnOff()
    End Sub

    Private Sub Button188_Click(sender As Object, e As EventArgs) Handles Button188.MouseDown
        AddressPublic = 188
        SetCoilOnOff()
    End Sub

    Private Sub Button189_Click(sender As Object, e As EventArgs) Handles Button189.MouseDown
        AddressPublic = 189
        SetCoilOnOff()
    End Sub

    Private Sub Button190_Click(sender As Object, e As EventArgs) Handles Button190.MouseDown
        AddressPublic = 190
        SetCoilOnOff()
    End Sub

    Private Sub Button191_Click(sender As Object, e As EventArgs) Handles Button191.MouseDown
        AddressPublic = 191
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 192 is 0xC0. The decimal literal still matches the control name, which is the check that
    ''' matters when editing this handler.
    ''' </summary>
    Private Sub Button192_Click(sender As Object, e As EventArgs) Handles Button192.MouseDown
        AddressPublic = 192
        SetCoilOnOff()
    End Sub

    Private Sub Button193_Click(sender As Object, e As EventArgs) Handles Button193.MouseDown
        AddressPublic = 193
        SetCoilOnOff()
    End Sub

    Private Sub Button194_Click(sender As Object, e As EventArgs) Handles Button194.MouseDown
        AddressPublic = 194
        SetCoilOnOff()
    End Sub

    Private Sub Button195_Click(sender As Object, e As EventArgs) Handles Button195.MouseDown
        AddressPublic = 195
        SetCoilOnOff()
    End Sub

    Private Sub Button196_Click(sender As Object, e As EventArgs) Handles Button196.MouseDown
        AddressPublic = 196
        SetCoilOnOff()
    End Sub

    Private Sub Button197_Click(sender As Object, e As EventArgs) Handles Button197.MouseDown
        AddressPublic = 197
        SetCoilOnOff()
    End Sub

    Private Sub Button198_Click(sender As Object, e As EventArgs) Handles Button198.MouseDown
        AddressPublic = 198
        SetCoilOnOff()
    End Sub

    Private Sub Button199_Click(sender As Object, e As EventArgs) Handles Button199.MouseDown
        AddressPublic = 199
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button200 is at place 156. 200 is 0xC8, still below 0xFF, so it fits in one byte.
    ''' </summary>
    Private Sub Button200_Click(sender As Object, e As EventArgs) Handles Button200.MouseDown
        AddressPublic = 200
        SetCoilOnOff()
    End Sub

    Private Sub Button201_Click(sender As Object, e As EventArgs) Handles Button201.MouseDown
        AddressPublic = 201
        SetCoilOnOff()
    End Sub

    Private Sub Button202_Click(sender As Object, e As EventArgs) Handles Button202.MouseDown
        AddressPublic = 202
        SetCoilOnOff()
    End Sub

    Private Sub Button203_Click(sender As Object, e As EventArgs) Handles Button203.MouseDown
        AddressPublic = 203
        SetCoilOnOff()
    End Sub

    Private Sub Button204_Click(sender As Object, e As EventArgs) Handles Button204.MouseDown
        AddressPublic = 204
        SetCoilOnOff()
    End Sub

    Private Sub Button205_Click(sender As Object, e As EventArgs) Handles Button205.MouseDown
        AddressPublic = 205
        SetCoilOnOff()
    End Sub

    Private Sub Button206_Click(sender As Object, e As EventArgs) Handles Button206.MouseDown
        AddressPublic = 206
        SetCoilOnOff()
    End Sub

    Private Sub Button207_Click(sender As Object, e As EventArgs) Handles Button207.MouseDown
        AddressPublic = 207
        SetCoilOnOff()
    End Sub

    Private Sub Button208_Click(sender As Object, e As EventArgs) Handles Button208.MouseDown
        AddressPublic = 208
        SetCoilOnOff()
    End Sub

    Private Sub Button209_Click(sender As Object, e As EventArgs) Handles Button209.MouseDown
        AddressPublic = 209
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Because the event arguments are ignored, a press from any mouse button on Button210 stores
    ''' 210 in the same way.
    ''' </summary>
    Private Sub Button210_Click(sender As Object, e As EventArgs) Handles Button210.MouseDown
        AddressPublic = 210
        SetCoilOnOff()
    End Sub

    Private Sub Button211_Click(sender As Object, e As EventArgs) Handles Button211.MouseDown
        AddressPublic = 211
        SetCoilOnOff()
    End Sub

    Private Sub Button212_Click(sender As Object, e As EventArgs) Handles Button212.MouseDown
        AddressPublic = 212
        SetCoilOnOff()
    End Sub

    Private Sub Button213_Click(sender As Object, e As EventArgs) Handles Button213.MouseDown
        AddressPublic = 213
        SetCoilOnOff()
    End Sub

    Private Sub Button214_Click(sender As Object, e As EventArgs) Handles Button214.MouseDown
        AddressPublic = 214
        SetCoilOnOff()
    End Sub

    Private Sub Button215_Click(sender As Object, e As EventArgs) Handles Button215.MouseDown
        AddressPublic = 215
        SetCoilOnOff()
    End Sub

    Private Sub Button216_Click(sender As Object, e As EventArgs) Handles Button216.MouseDown
        AddressPublic = 216
        SetCoilOnOff()
    End Sub

    Private Sub Button217_Click(sender As Object, e As EventArgs) Handles Button217.MouseDown
        AddressPublic = 217
        SetCoilOnOff()
    End Sub

    Private Sub Button218_Click(sender As Object, e As EventArgs) Handles Button218.MouseDown
        AddressPublic = 218
        SetCoilOnOff()
    End Sub

    Private Sub Button219_Click(sender As Object, e As EventArgs) Handles Button219.MouseDown
        AddressPublic = 219
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button220 is at place 176. The run from Button220 to Button229 covers ten consecutive
    ''' addresses in order, as every decade here does.
    ''' </summary>
    Private Sub Button220_Click(sender As Object, e As EventArgs) Handles Button220.MouseDown
        AddressPublic = 220
        SetCoilOnOff()
    End Sub

    Private Sub Button221_Click(sender As Object, e As EventArgs) Handles Button221.MouseDown
        AddressPublic = 221
        SetCoilOnOff()
    End Sub

    Private Sub Button222_Click(sender As Object, e As EventArgs) Handles Button222.MouseDown
        AddressPublic = 222
        SetCoilOnOff()
    End Sub

    Private Sub Button223_Click(sender As Object, e As EventArgs) Handles Button223.MouseDown
        AddressPublic = 223
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 224 is 0xE0. Only 31 more addresses, 225 through 255, fit in one byte before the values need
    ''' a ninth bit.
    ''' </summary>
    Private Sub Button224_Click(sender As Object, e As EventArgs) Handles Button224.MouseDown
        AddressPublic = 224
        SetCoilOnOff()
    End Sub

    Private Sub Button225_Click(sender As Object, e As EventArgs) Handles Button225.MouseDown
        AddressPublic = 225
        SetCoilOnOff()
    End Sub

    Private Sub Button226_Click(sender As Object, e As EventArgs) Handles Button226.MouseDown
        AddressPublic = 226
        SetCoilOnOff()
    End Sub

    Private Sub Button227_Click(sender As Object, e As EventArgs) Handles Button227.MouseDown
        AddressPublic = 227
        SetCoilOnOff()
    End Sub

    Private Sub Button228_Click(sender As Object, e As EventArgs) Handles Button228.MouseDown
        AddressPublic = 228
        SetCoilOnOff()
    End Sub

    Private Sub Button229_Click(sender As Object, e As EventArgs) Handles Button229.MouseDown
        AddressPublic = 229
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' The handler does not check whether an earlier call to SetCoilOnOff finished its work. It
    ''' simply stores 230 and calls again.
    ''' </summary>
    Private Sub Button230_Click(sender As Object, e As EventArgs) Handles Button230.MouseDown
        AddressPublic = 230
        SetCoilOnOff()
    End Sub

    Private Sub Button231_Click(sender As Object, e As EventArgs) Handles Button231.MouseDown
        AddressPublic = 231
        SetCoilOnOff()
    End Sub

    Private Sub Button232_Click(sender As Object, e As EventArgs) Handles Button232.MouseDown
        AddressPublic = 232
        SetCoilOnOff()
    End Sub

    Private Sub Button233_Click(sender As Object, e As EventArgs) Handles Button233.MouseDown
        AddressPublic = 233
        SetCoilOnOff()
    End Sub

    Private Sub Button234_Click(sender As Object, e As EventArgs) Handles Button234.MouseDown
        AddressPublic = 234
        SetCoilOnOff()
    End Sub

    Private Sub Button235_Click(sender As Object, e As EventArgs) Handles Button235.MouseDown
        AddressPublic = 235
        SetCoilOnOff()
    End Sub

    Private Sub Button236_Click(sender As Object, e As EventArgs) Handles Button236.MouseDown
        AddressPublic = 236
        SetCoilOnOff()
    End Sub

    Private Sub Button237_Click(sender As Object, e As EventArgs) Handles Button237.MouseDown
        AddressPublic = 237
        SetCoilOnOff()
    End Sub

    Private Sub Button238_Click(sender As Object, e As EventArgs) Handles Button238.MouseDown
        AddressPublic = 238
        SetCoilOnOff()
    End Sub

    Private Sub Button239_Click(sender As Object, e As EventArgs) Handles Button239.MouseDown
        AddressPublic = 239
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button240 is at place 196, so 58 handlers remain from here to Button298.
    ''' </summary>
    Private Sub Button240_Click(sender As Object, e As EventArgs) Handles Button240.MouseDown
        AddressPublic = 240
        SetCoilOnOff()
    End Sub

    Private Sub Button241_Click(sender As Object, e As EventArgs) Handles Button241.MouseDown
        AddressPublic = 241
        SetCoilOnOff()
    End Sub

    Private Sub Button242_Click(sender As Object, e As EventArgs) Handles Button242.MouseDown
        AddressPublic = 242
        SetCoilOnOff()
    End Sub

    Private Sub Button243_Click(sender As Object, e As EventArgs) Handles Button243.MouseDown
        AddressPublic = 243
        SetCoilOnOff()
    End Sub

    Private Sub Button244_Click(sender As Object, e As EventArgs) Handles Button244.MouseDown
        AddressPublic = 244
        SetCoilOnOff()
    End Sub

    Private Sub Button245_Click(sender As Object, e As EventArgs) Handles Button245.MouseDown
        AddressPublic = 245
        SetCoilOnOff()
    End Sub

    Private Sub Button246_Click(sender As Object, e As EventArgs) Handles Button246.MouseDown
        AddressPublic = 246
        SetCoilOnOff()
    End Sub

    Private Sub Button247_Click(sender As Object, e As EventArgs) Handles Button247.MouseDown
        AddressPublic = 247
        SetCoilOnOff()
    End Sub

    Private Sub Button248_Click(sender As Object, e As EventArgs) Handles Button248.MouseDown
        AddressPublic = 248
        SetCoilOnOff()
    End Sub

    Private Sub Button249_Click(sender As Object, e As EventArgs) Handles Button249.MouseDown
        AddressPublic = 249
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 250 is 0xFA. Button250 is at place 206, five places before the last handler that stores an
    ''' 8-bit value.
    ''' </summary>
    Private Sub Button250_Click(sender As Object, e As EventArgs) Handles Button250.MouseDown
        AddressPublic = 250
        SetCoilOnOff()
    End Sub

    Private Sub Button251_Click(sender As Object, e As EventArgs) Handles Button251.MouseDown
        AddressPublic = 251
        SetCoilOnOff()
    End Sub

    Private Sub Button252_Click(sender As Object, e As EventArgs) Handles Button252.MouseDown
        AddressPublic = 252
        SetCoilOnOff()
    End Sub

    Private Sub Button253_Click(sender As Object, e As EventArgs) Handles Button253.MouseDown
        AddressPublic = 253
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button254 is at place 210. 254 is 0xFE, one below the last value with all low eight bits
    ''' set.
    ''' </summary>
    Private Sub Button254_Click(sender As Object, e As EventArgs) Handles Button254.MouseDown
        AddressPublic = 254
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 255 is the largest address here that still fits in 8 bits.
    ''' </summary>
    Private Sub Button255_Click(sender As Object, e As EventArgs) Handles Button255.MouseDown
        AddressPublic = 255
        ' As everywhere, the call follows the assignment so that it sees 255 rather than the
        ' previous press's address.
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 256 is the first address that needs more than 8 bits, which is one reason the field is
    ''' UShort.
    ''' </summary>
    Private Sub Button256_Click(sender As Object, e As EventArgs) Handles Button256.MouseDown
        ' 256 is 0x100. Split into bytes it is 1 × 256 + 0, with a zero low byte, so it differs
        ' from 0 only in the bit above the lowest eight.
        AddressPublic = 256
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 257 is 0x101, that is 1 × 256 + 1. Button257 is at place 213.
    ''' </summary>
    Private Sub Button257_Click(sender As Object, e As EventArgs) Handles Button257.MouseDown
        AddressPublic = 257
        SetCoilOnOff()
    End Sub

    Private Sub Button258_Click(sender As Object, e As EventArgs) Handles Button258.MouseDown
        AddressPublic = 258
        SetCoilOnOff()
    End Sub

    Private Sub Button259_Click(sender As Object, e As EventArgs) Handles Button259.MouseDown
        AddressPublic = 259
        SetCoilOnOff()
    End Sub

    Private Sub Button260_Click(sender As Object, e As EventArgs) Handles Button260.MouseDown
        AddressPublic = 260
        SetCoilOnOff()
    End Sub

    Private Sub Button261_Click(sender As Object, e As EventArgs) Handles Button261.MouseDown
        AddressPublic = 261
        SetCoilOnOff()
    End Sub

    Private Sub Button262_Click(sender As Object, e As EventArgs) Handles Button262.MouseDown
        AddressPublic = 262
        SetCoilOnOff()
    End Sub

    Private Sub Button263_Click(sender As Object, e As EventArgs) Handles Button263.MouseDown
        AddressPublic = 263
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button264 is at place 220. 264 is 1 × 256 + 8, so its low eight bits alone would read 8.
    ''' </summary>
    Private Sub Button264_Click(sender As Object, e As EventArgs) Handles Button264.MouseDown
        AddressPublic = 264
        SetCoilOnOff()
    End Sub

    Private Sub Button265_Click(sender As Object, e As EventArgs) Handles Button265.MouseDown
        AddressPublic = 265
        SetCoilOnOff()
    End Sub

    Private Sub Button266_Click(sender As Object, e As EventArgs) Handles Button266.MouseDown
        AddressPublic = 266
        SetCoilOnOff()
    End Sub

    Private Sub Button267_Click(sender As Object, e As EventArgs) Handles Button267.MouseDown
        AddressPublic = 267
        SetCoilOnOff()
    End Sub

    Private Sub Button268_Click(sender As Object, e As EventArgs) Handles Button268.MouseDown
        AddressPublic = 268
        SetCoilOnOff()
    End Sub

    Private Sub Button269_Click(sender As Object, e As EventArgs) Handles Button269.MouseDown
        AddressPublic = 269
        SetCoilOnOff()
    End Sub

    Private Sub Button270_Click(sender As Object, e As EventArgs) Handles Button270.MouseDown
        AddressPublic = 270
        SetCoilOnOff()
    End Sub

    Private Sub Button271_Click(sender As Object, e As EventArgs) Handles Button271.MouseDown
        AddressPublic = 271
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 272 is 0x110, that is 256 + 16. Button272 stores it unchanged, at place 228.
    ''' </summary>
    Private Sub Button272_Click(sender As Object, e As EventArgs) Handles Button272.MouseDown
        AddressPublic = 272
        SetCoilOnOff()
    End Sub

    Private Sub Button273_Click(sender As Object, e As EventArgs) Handles Button273.MouseDown
        AddressPublic = 273
        SetCoilOnOff()
    End Sub

    Private Sub Button274_Click(sender As Object, e As EventArgs) Handles Button274.MouseDown
        AddressPublic = 274
        SetCoilOnOff()
    End Sub

    Private Sub Button275_Click(sender As Object, e As EventArgs) Handles Button275.MouseDown
        AddressPublic = 275
        SetCoilOnOff()
    End Sub

    Private Sub Button276_Click(sender As Object, e As EventArgs) Handles Button276.MouseDown
        AddressPublic = 276
        SetCoilOnOff()
    End Sub

    Private Sub Button277_Click(sender As Object, e As EventArgs) Handles Button277.MouseDown
        AddressPublic = 277
        SetCoilOnOff()
    End Sub

    Private Sub Button278_Click(sender As Object, e As EventArgs) Handles Button278.MouseDown
        AddressPublic = 278
        SetCoilOnOff()
    End Sub

    Private Sub Button279_Click(sender As Object, e As EventArgs) Handles Button279.MouseDown
        AddressPublic = 279
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button280 is at place 236. 280 − 256 = 24 gives the part above 255.
    ''' </summary>
    Private Sub Button280_Click(sender As Object, e As EventArgs) Handles Button280.MouseDown
        AddressPublic = 280
        SetCoilOnOff()
    End Sub

    Private Sub Button281_Click(sender As Object, e As EventArgs) Handles Button281.MouseDown
        AddressPublic = 281
        SetCoilOnOff()
    End Sub

    Private Sub Button282_Click(sender As Object, e As EventArgs) Handles Button282.MouseDown
        AddressPublic = 282
        SetCoilOnOff()
    End Sub

    Private Sub Button283_Click(sender As Object, e As EventArgs) Handles Button283.MouseDown
        AddressPublic = 283
        SetCoilOnOff()
    End Sub

    Private Sub Button284_Click(sender As Object, e As EventArgs) Handles Button284.MouseDown
        AddressPublic = 284
        SetCoilOnOff()
    End Sub

    Private Sub Button285_Click(sender As Object, e As EventArgs) Handles Button285.MouseDown
        AddressPublic = 285
        SetCoilOnOff()
    End Sub

    Private Sub Button286_Click(sender As Object, e As EventArgs) Handles Button286.MouseDown
        AddressPublic = 286
        SetCoilOnOff()
    End Sub

    Private Sub Button287_Click(sender As Object, e As EventArgs) Handles Button287.MouseDown
        AddressPublic = 287
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 288 is 0x120, that is 256 + 32. Button288 is at place 244, ten before the end of the run.
    ''' </summary>
    Private Sub Button288_Click(sender As Object, e As EventArgs) Handles Button288.MouseDown
        AddressPublic = 288
        SetCoilOnOff()
    End Sub

    Private Sub Button289_Click(sender As Object, e As EventArgs) Handles Button289.MouseDown
        AddressPublic = 289
        SetCoilOnOff()
    End Sub

    Private Sub Button290_Click(sender As Object, e As EventArgs) Handles Button290.MouseDown
        AddressPublic = 290
        SetCoilOnOff()
    End Sub

    Private Sub Button291_Click(sender As Object, e As EventArgs) Handles Button291.MouseDown
        AddressPublic = 291
        SetCoilOnOff()
    End Sub

    Private Sub Button292_Click(sender As Object, e As EventArgs) Handles Button292.MouseDown
        AddressPublic = 292
        SetCoilOnOff()
    End Sub

    Private Sub Button293_Click(sender As Object, e As EventArgs) Handles Button293.MouseDown
        AddressPublic = 293
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button294 is at place 250. Four handlers remain after it: 295, 296, 297 and 298.
    ''' </summary>
    Private Sub Button294_Click(sender As Object, e As EventArgs) Handles Button294.MouseDown
        AddressPublic = 294
        SetCoilOnOff()
    End Sub

    Private Sub Button295_Click(sender As Object, e As EventArgs) Handles Button295.MouseDown
        AddressPublic = 295
        SetCoilOnOff()
    End Sub

    Private Sub Button296_Click(sender As Object, e As EventArgs) Handles Button296.MouseDown
        AddressPublic = 296
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' Button297 is at place 253, the second to last. 297 is 0x129, that is 256 + 41.
    ''' </summary>
    Private Sub Button297_Click(sender As Object, e As EventArgs) Handles Button297.MouseDown
        AddressPublic = 297
        SetCoilOnOff()
    End Sub

    ''' <summary>
    ''' 298 is the highest address any button on this form stores, so the field only ever receives
    ''' values from 45 to 298. To add a higher address, add a control and a handler; nothing else
    ''' here enforces the range.
    ''' </summary>
    Private Sub Button298_Click(sender As Object, e As EventArgs) Handles Button298.MouseDown
        ' 298 is 0x12A, that is 1 × 256 + 42. At place 254, Button298 closes the run that began
        ' with Button45.
        AddressPublic = 298
        ' This final call works like every other. SetCoilOnOff reads the field just set, so it
        ' acts on 298 and on no earlier address.
        SetCoilOnOff()
    End Sub
End Class
