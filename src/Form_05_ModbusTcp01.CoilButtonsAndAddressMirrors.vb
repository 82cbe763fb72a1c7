Imports System.IO.Ports
Imports System.Management
Partial Public Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Despite the name, this handles MouseDown, not Click. It runs as soon as any mouse button
    ''' goes down, left, right or middle, and pressing the button from the keyboard does not raise
    ''' it. The EventArgs parameter is accepted for MouseEventArgs through relaxed delegate
    ''' conversion.
    ''' </summary>
    Private Sub Button131_Click(sender As Object, e As EventArgs) Handles Button131.MouseDown
        ' The button number is used directly as the coil address and as the index into Coil and
        ' Btn. Every handler from Button131 to Button384, 254 in all, follows this pattern. A new
        ' button needs its own handler that stores its own number here.
        AddressPublic = 131
        ' ShowCoil reads AddressPublic rather than taking an argument, so this call must follow
        ' the assignment. If the two lines were swapped, a press on Button131 would toggle
        ' whichever coil AddressPublic held beforehand, and every later press would act on the
        ' coil of the button pressed before it.
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Worked case: with Coil(132) not True, a press stores 132, and ShowCoil then sets Coil(132)
    ''' to True, paints Btn(132) Lime and calls Btn_MdTcpFc05OnOFF(132, 255). The next press on the
    ''' same button reverses all three and sends 0 instead.
    ''' </summary>
    Private Sub Button132_Click(sender As Object, e As EventArgs) Handles Button132.MouseDown
        ' This literal must equal the number in the method name and in the Handles clause. If it
        ' read 133, pressing Button132 would toggle coil 133 and recolour Btn(133), and Button132
        ' would keep its colour.
        AddressPublic = 132
        ShowCoil()
    End Sub
    ''' <summary>
    ''' A Handles clause can only name a WithEvents field. If Button133 is renamed or deleted in the
    ''' designer while this line still names it, the project stops compiling, and the button is not
    ''' left silently without a handler.
    ''' </summary>
    Private Sub Button133_Click(sender As Object, e As EventArgs) Handles Button133.MouseDown
        ' None of these handlers reaches the Coil or Btn elements below index 131, because the
        ' lowest literal they store is 131.
        AddressPublic = 133
        ' Neither this handler nor ShowCoil checks any connection state or reply before
        ' Btn_MdTcpFc05OnOFF is called. The flag and the colour therefore change on every press,
        ' whatever state the connection is in.
        ShowCoil()
    End Sub
    ''' <summary>
    ''' The toggle happens on the press itself, so sliding the pointer off Button134 before
    ''' releasing does not undo it. By then the coil has been flipped and the write requested.
    ''' </summary>
    Private Sub Button134_Click(sender As Object, e As EventArgs) Handles Button134.MouseDown
        ' Holding the mouse button down raises MouseDown once, so a long press toggles coil 134 a
        ' single time and never repeats.
        AddressPublic = 134
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Two presses in a row on Button135 turn coil 135 one way and then back. They send two writes,
    ''' one with 255 and one with 0, and leave the flag where it started.
    ''' </summary>
    Private Sub Button135_Click(sender As Object, e As EventArgs) Handles Button135.MouseDown
        AddressPublic = 135
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Neither sender nor e is read, and the coil comes only from the literal below. This method
    ''' would still toggle coil 136 if its Handles clause named a different control.
    ''' </summary>
    Private Sub Button136_Click(sender As Object, e As EventArgs) Handles Button136.MouseDown
        AddressPublic = 136
        ShowCoil()
    End Sub
    ''' <summary>
    ''' The handler runs on the UI thread and returns only once ShowCoil, including its call to
    ''' Btn_MdTcpFc05OnOFF, has returned. If that call blocks, the whole form stops responding until
    ''' it comes back, and a press on another button waits in the queue until then.
    ''' </summary>
    Private Sub Button137_Click(sender As Object, e As EventArgs) Handles Button137.MouseDown
        AddressPublic = 137
        ShowCoil()
    End Sub
    ''' <summary>
    ''' No exception is caught here, so anything thrown by ShowCoil or by Btn_MdTcpFc05OnOFF leaves
    ''' this handler and goes to the application's unhandled-exception handling.
    ''' </summary>
    Private Sub Button138_Click(sender As Object, e As EventArgs) Handles Button138.MouseDown
        ' AddressPublic is written before anything that can fail, so it holds 138 afterwards even
        ' when ShowCoil throws.
        AddressPublic = 138
        ShowCoil()
    End Sub
    ''' <summary>
    ''' While Button139 is disabled it receives no mouse input and raises no MouseDown, so coil 139
    ''' cannot be toggled from its button in that state.
    ''' </summary>
    Private Sub Button139_Click(sender As Object, e As EventArgs) Handles Button139.MouseDown
        AddressPublic = 139
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Coil 140 is 8C in hexadecimal. The literal here is decimal, so a hex address field must read
    ''' 8C, not 140, to name the same coil.
    ''' </summary>
    Private Sub Button140_Click(sender As Object, e As EventArgs) Handles Button140.MouseDown
        AddressPublic = 140
        ShowCoil()
    End Sub
    ''' <summary>
    ''' AddressPublic keeps 141 after this returns, until another press or other code overwrites it.
    ''' Anything that reads it later sees the most recently pressed coil, not a default.
    ''' </summary>
    Private Sub Button141_Click(sender As Object, e As EventArgs) Handles Button141.MouseDown
        AddressPublic = 141
        ShowCoil()
    End Sub
    ''' <summary>
    ''' If Button142 also has a Click handler, that one runs only on release, after this toggle has
    ''' already been made and sent.
    ''' </summary>
    Private Sub Button142_Click(sender As Object, e As EventArgs) Handles Button142.MouseDown
        AddressPublic = 142
        ShowCoil()
    End Sub
    ''' <summary>
    ''' If two handlers stored the same number, say both 143, their two buttons would drive the same
    ''' Coil slot. Only Btn(143) would change colour, whichever of the two was pressed.
    ''' </summary>
    Private Sub Button143_Click(sender As Object, e As EventArgs) Handles Button143.MouseDown
        AddressPublic = 143
        ShowCoil()
    End Sub
    Private Sub Button144_Click(sender As Object, e As EventArgs) Handles Button144.MouseDown
        AddressPublic = 144
        ShowCoil()
    End Sub
    Private Sub Button145_Click(sender As Object, e As EventArgs) Handles Button145.MouseDown
        AddressPublic = 145
        ShowCoil()
    End Sub
    Private Sub Button146_Click(sender As Object, e As EventArgs) Handles Button146.MouseDown
        AddressPublic = 146
        ShowCoil()
    End Sub
    Private Sub Button147_Click(sender As Object, e As EventArgs) Handles Button147.MouseDown
        AddressPublic = 147
        ShowCoil()
    End Sub
    Private Sub Button148_Click(sender As Object, e As EventArgs) Handles Button148.MouseDown
        AddressPublic = 148
        ShowCoil()
    End Sub
    Private Sub Button149_Click(sender As Object, e As EventArgs) Handles Button149.MouseDown
        AddressPublic = 149
        ShowCoil()
    End Sub
    Private Sub Button150_Click(sender As Object, e As EventArgs) Handles Button150.MouseDown
        AddressPublic = 150
        ShowCoil()
    End Sub
    Private Sub Button151_Click(sender As Object, e As EventArgs) Handles Button151.MouseDown
        ' The literal is not checked against the size of Coil or Btn. If those arrays held 151
        ' elements or fewer, this press would fail inside ShowCoil with AddressPublic already set
        ' to 151.
        AddressPublic = 151
        ShowCoil()
    End Sub
    Private Sub Button152_Click(sender As Object, e As EventArgs) Handles Button152.MouseDown
        AddressPublic = 152
        ShowCoil()
    End Sub
    Private Sub Button153_Click(sender As Object, e As EventArgs) Handles Button153.MouseDown
        AddressPublic = 153
        ShowCoil()
    End Sub
    Private Sub Button154_Click(sender As Object, e As EventArgs) Handles Button154.MouseDown
        AddressPublic = 154
        ShowCoil()
    End Sub
    Private Sub Button155_Click(sender As Object, e As EventArgs) Handles Button155.MouseDown
        AddressPublic = 155
        ShowCoil()
    End Sub
    Private Sub Button156_Click(sender As Object, e As EventArgs) Handles Button156.MouseDown
        AddressPublic = 156
        ShowCoil()
    End Sub
    Private Sub Button157_Click(sender As Object, e As EventArgs) Handles Button157.MouseDown
        AddressPublic = 157
        ShowCoil()
    End Sub
    Private Sub Button158_Click(sender As Object, e As EventArgs) Handles Button158.MouseDown
        AddressPublic = 158
        ShowCoil()
    End Sub
    Private Sub Button159_Click(sender As Object, e As EventArgs) Handles Button159.MouseDown
        AddressPublic = 159
        ShowCoil()
    End Sub
    ''' <summary>
    ''' In hexadecimal 159 is 9F and 160 is A0. From Button160 up to Button255, 96 buttons in all,
    ''' the hex form of each address begins with a letter.
    ''' </summary>
    Private Sub Button160_Click(sender As Object, e As EventArgs) Handles Button160.MouseDown
        AddressPublic = 160
        ShowCoil()
    End Sub
    Private Sub Button161_Click(sender As Object, e As EventArgs) Handles Button161.MouseDown
        AddressPublic = 161
        ShowCoil()
    End Sub
    Private Sub Button162_Click(sender As Object, e As EventArgs) Handles Button162.MouseDown
        AddressPublic = 162
        ShowCoil()
    End Sub
    Private Sub Button163_Click(sender As Object, e As EventArgs) Handles Button163.MouseDown
        AddressPublic = 163
        ShowCoil()
    End Sub
    Private Sub Button164_Click(sender As Object, e As EventArgs) Handles Button164.MouseDown
        AddressPublic = 164
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Only the Handles target and the literal differ between these handlers. A change to ShowCoil
    ''' therefore reaches all 254 buttons at once, while a change inside one handler reaches only
    ''' its own button.
    ''' </summary>
    Private Sub Button165_Click(sender As Object, e As EventArgs) Handles Button165.MouseDown
        AddressPublic = 165
        ShowCoil()
    End Sub
    Private Sub Button166_Click(sender As Object, e As EventArgs) Handles Button166.MouseDown
        AddressPublic = 166
        ShowCoil()
    End Sub
    Private Sub Button167_Click(sender As Object, e As EventArgs) Handles Button167.MouseDown
        AddressPublic = 167
        ShowCoil()
    End Sub
    Private Sub Button168_Click(sender As Object, e As EventArgs) Handles Button168.MouseDown
        AddressPublic = 168
        ShowCoil()
    End Sub
    Private Sub Button169_Click(sender As Object, e As EventArgs) Handles Button169.MouseDown
        AddressPublic = 169
        ShowCoil()
    End Sub
    Private Sub Button170_Click(sender As Object, e As EventArgs) Handles Button170.MouseDown
        AddressPublic = 170
        ShowCoil()
    End Sub
    Private Sub Button171_Click(sender As Object, e As EventArgs) Handles Button171.MouseDown
        AddressPublic = 171
        ShowCoil()
    End Sub
    Private Sub Button172_Click(sender As Object, e As EventArgs) Handles Button172.MouseDown
        AddressPublic = 172
        ShowCoil()
    End Sub
    Private Sub Button173_Click(sender As Object, e As EventArgs) Handles Button173.MouseDown
        AddressPublic = 173
        ShowCoil()
    End Sub
    Private Sub Button174_Click(sender As Object, e As EventArgs) Handles Button174.MouseDown
        AddressPublic = 174
        ShowCoil()
    End Sub
    Private Sub Button175_Click(sender As Object, e As EventArgs) Handles Button175.MouseDown
        AddressPublic = 175
        ShowCoil()
    End Sub
    Private Sub Button176_Click(sender As Object, e As EventArgs) Handles Button176.MouseDown
        AddressPublic = 176
        ShowCoil()
    End Sub
    Private Sub Button177_Click(sender As Object, e As EventArgs) Handles Button177.MouseDown
        AddressPublic = 177
        ShowCoil()
    End Sub
    Private Sub Button178_Click(sender As Object, e As EventArgs) Handles Button178.MouseDown
        AddressPublic = 178
        ShowCoil()
    End Sub
    Private Sub Button179_Click(sender As Object, e As EventArgs) Handles Button179.MouseDown
        AddressPublic = 179
        ShowCoil()
    End Sub
    Private Sub Button180_Click(sender As Object, e As EventArgs) Handles Button180.MouseDown
        AddressPublic = 180
        ShowCoil()
    End Sub
    Private Sub Button181_Click(sender As Object, e As EventArgs) Handles Button181.MouseDown
        AddressPublic = 181
        ShowCoil()
    End Sub
    Private Sub Button182_Click(sender As Object, e As EventArgs) Handles Button182.MouseDown
        AddressPublic = 182
        ShowCoil()
    End Sub
    Private Sub Button183_Click(sender As Object, e As EventArgs) Handles Button183.MouseDown
        AddressPublic = 183
        ShowCoil()
    End Sub
    Private Sub Button184_Click(sender As Object, e As EventArgs) Handles Button184.MouseDown
        AddressPublic = 184
        ShowCoil()
    End Sub
    Private Sub Button185_Click(sender As Object, e As EventArgs) Handles Button185.MouseDown
        AddressPublic = 185
        ShowCoil()
    End Sub
    Private Sub Button186_Click(sender As Object, e As EventArgs) Handles Button186.MouseDown
        AddressPublic = 186
        ShowCoil()
    End Sub
    ''' <summary>
    ''' No offset is added or removed on the way: the 187 stored here is exactly the first argument
    ''' Btn_MdTcpFc05OnOFF receives for this button.
    ''' </summary>
    Private Sub Button187_Click(sender As Object, e As EventArgs) Handles Button187.MouseDown
        AddressPublic = 187
        ShowCoil()
    End Sub
    Private Sub Button188_Click(sender As Object, e As EventArgs) Handles Button188.MouseDown
        AddressPublic = 188
        ShowCoil()
    End Sub
    Private Sub Button189_Click(sender As Object, e As EventArgs) Handles Button189.MouseDown
        AddressPublic = 189
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Each toggle is a separate write. Pressing ten different buttons in turn makes ten calls to
    ''' Btn_MdTcpFc05OnOFF, each carrying one address and one value.
    ''' </summary>
    Private Sub Button190_Click(sender As Object, e As EventArgs) Handles Button190.MouseDown
        AddressPublic = 190
        ShowCoil()
    End Sub
    Private Sub Button191_Click(sender As Object, e As EventArgs) Handles Button191.MouseDown
        AddressPublic = 191
        ShowCoil()
    End Sub
    Private Sub Button192_Click(sender As Object, e As EventArgs) Handles Button192.MouseDown
        AddressPublic = 192
        ShowCoil()
    End Sub
    Private Sub Button193_Click(sender As Object, e As EventArgs) Handles Button193.MouseDown
        AddressPublic = 193
        ShowCoil()
    End Sub
    Private Sub Button194_Click(sender As Object, e As EventArgs) Handles Button194.MouseDown
        AddressPublic = 194
        ShowCoil()
    End Sub
    Private Sub Button195_Click(sender As Object, e As EventArgs) Handles Button195.MouseDown
        AddressPublic = 195
        ShowCoil()
    End Sub
    Private Sub Button196_Click(sender As Object, e As EventArgs) Handles Button196.MouseDown
        AddressPublic = 196
        ShowCoil()
    End Sub
    Private Sub Button197_Click(sender As Object, e As EventArgs) Handles Button197.MouseDown
        AddressPublic = 197
        ShowCoil()
    End Sub
    Private Sub Button198_Click(sender As Object, e As EventArgs) Handles Button198.MouseDown
        AddressPublic = 198
        ShowCoil()
    End Sub
    Private Sub Button199_Click(sender As Object, e As EventArgs) Handles Button199.MouseDown
        AddressPublic = 199
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Button200 is the 70th handler counting from Button131, because 200 minus 131 plus 1 is 70.
    ''' The literal, not that position, decides which coil is toggled.
    ''' </summary>
    Private Sub Button200_Click(sender As Object, e As EventArgs) Handles Button200.MouseDown
        AddressPublic = 200
        ShowCoil()
    End Sub
    Private Sub Button201_Click(sender As Object, e As EventArgs) Handles Button201.MouseDown
        AddressPublic = 201
        ShowCoil()
    End Sub
    Private Sub Button202_Click(sender As Object, e As EventArgs) Handles Button202.MouseDown
        AddressPublic = 202
        ShowCoil()
    End Sub
    Private Sub Button203_Click(sender As Object, e As EventArgs) Handles Button203.MouseDown
        AddressPublic = 203
        ShowCoil()
    End Sub
    Private Sub Button204_Click(sender As Object, e As EventArgs) Handles Button204.MouseDown
        AddressPublic = 204
        ShowCoil()
    End Sub
    Private Sub Button205_Click(sender As Object, e As EventArgs) Handles Button205.MouseDown
        AddressPublic = 205
        ShowCoil()
    End Sub
    Private Sub Button206_Click(sender As Object, e As EventArgs) Handles Button206.MouseDown
        AddressPublic = 206
        ShowCoil()
    End Sub
    Private Sub Button207_Click(sender As Object, e As EventArgs) Handles Button207.MouseDown
        AddressPublic = 207
        ShowCoil()
    End Sub
    Private Sub Button208_Click(sender As Object, e As EventArgs) Handles Button208.MouseDown
        AddressPublic = 208
        ShowCoil()
    End Sub
    Private Sub Button209_Click(sender As Object, e As EventArgs) Handles Button209.MouseDown
        AddressPublic = 209
        ShowCoil()
    End Sub
    Private Sub Button210_Click(sender As Object, e As EventArgs) Handles Button210.MouseDown
        AddressPublic = 210
        ShowCoil()
    End Sub
    Private Sub Button211_Click(sender As Object, e As EventArgs) Handles Button211.MouseDown
        AddressPublic = 211
        ShowCoil()
    End Sub
    Private Sub Button212_Click(sender As Object, e As EventArgs) Handles Button212.MouseDown
        AddressPublic = 212
        ShowCoil()
    End Sub
    Private Sub Button213_Click(sender As Object, e As EventArgs) Handles Button213.MouseDown
        AddressPublic = 213
        ShowCoil()
    End Sub
    Private Sub Button214_Click(sender As Object, e As EventArgs) Handles Button214.MouseDown
        AddressPublic = 214
        ShowCoil()
    End Sub
    Private Sub Button215_Click(sender As Object, e As EventArgs) Handles Button215.MouseDown
        AddressPublic = 215
        ShowCoil()
    End Sub
    Private Sub Button216_Click(sender As Object, e As EventArgs) Handles Button216.MouseDown
        AddressPublic = 216
        ShowCoil()
    End Sub
    Private Sub Button217_Click(sender As Object, e As EventArgs) Handles Button217.MouseDown
        AddressPublic = 217
        ShowCoil()
    End Sub
    Private Sub Button218_Click(sender As Object, e As EventArgs) Handles Button218.MouseDown
        AddressPublic = 218
        ShowCoil()
    End Sub
    Private Sub Button219_Click(sender As Object, e As EventArgs) Handles Button219.MouseDown
        AddressPublic = 219
        ShowCoil()
    End Sub
    Private Sub Button220_Click(sender As Object, e As EventArgs) Handles Button220.MouseDown
        AddressPublic = 220
        ShowCoil()
    End Sub
    Private Sub Button221_Click(sender As Object, e As EventArgs) Handles Button221.MouseDown
        AddressPublic = 221
        ShowCoil()
    End Sub
    Private Sub Button222_Click(sender As Object, e As EventArgs) Handles Button222.MouseDown
        AddressPublic = 222
        ShowCoil()
    End Sub
    Private Sub Button223_Click(sender As Object, e As EventArgs) Handles Button223.MouseDown
        AddressPublic = 223
        ShowCoil()
    End Sub
    Private Sub Button224_Click(sender As Object, e As EventArgs) Handles Button224.MouseDown
        AddressPublic = 224
        ShowCoil()
    End Sub
    Private Sub Button225_Click(sender As Object, e As EventArgs) Handles Button225.MouseDown
        AddressPublic = 225
        ShowCoil()
    End Sub
    Private Sub Button226_Click(sender As Object, e As EventArgs) Handles Button226.MouseDown
        AddressPublic = 226
        ShowCoil()
    End Sub
    Private Sub Button227_Click(sender As Object, e As EventArgs) Handles Button227.MouseDown
        AddressPublic = 227
        ShowCoil()
    End Sub
    Private Sub Button228_Click(sender As Object, e As EventArgs) Handles Button228.MouseDown
        AddressPublic = 228
        ShowCoil()
    End Sub
    Private Sub Button229_Click(sender As Object, e As EventArgs) Handles Button229.MouseDown
        AddressPublic = 229
        ShowCoil()
    End Sub
    Private Sub Button230_Click(sender As Object, e As EventArgs) Handles Button230.MouseDown
        AddressPublic = 230
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Among the methods here, only ShowCoil recolours a grid button. Btn(231) therefore changes
    ''' colour only when coil 231 is toggled through ShowCoil; a change made to Coil(231) any other
    ''' way leaves the old colour showing.
    ''' </summary>
    Private Sub Button231_Click(sender As Object, e As EventArgs) Handles Button231.MouseDown
        AddressPublic = 231
        ShowCoil()
    End Sub
    Private Sub Button232_Click(sender As Object, e As EventArgs) Handles Button232.MouseDown
        AddressPublic = 232
        ShowCoil()
    End Sub
    Private Sub Button233_Click(sender As Object, e As EventArgs) Handles Button233.MouseDown
        AddressPublic = 233
        ShowCoil()
    End Sub
    Private Sub Button234_Click(sender As Object, e As EventArgs) Handles Button234.MouseDown
        AddressPublic = 234
        ShowCoil()
    End Sub
    Private Sub Button235_Click(sender As Object, e As EventArgs) Handles Button235.MouseDown
        AddressPublic = 235
        ShowCoil()
    End Sub
    Private Sub Button236_Click(sender As Object, e As EventArgs) Handles Button236.MouseDown
        AddressPublic = 236
        ShowCoil()
    End Sub
    Private Sub Button237_Click(sender As Object, e As EventArgs) Handles Button237.MouseDown
        AddressPublic = 237
        ShowCoil()
    End Sub
    Private Sub Button238_Click(sender As Object, e As EventArgs) Handles Button238.MouseDown
        AddressPublic = 238
        ShowCoil()
    End Sub
    Private Sub Button239_Click(sender As Object, e As EventArgs) Handles Button239.MouseDown
        AddressPublic = 239
        ShowCoil()
    End Sub
    Private Sub Button240_Click(sender As Object, e As EventArgs) Handles Button240.MouseDown
        AddressPublic = 240
        ShowCoil()
    End Sub
    Private Sub Button241_Click(sender As Object, e As EventArgs) Handles Button241.MouseDown
        AddressPublic = 241
        ShowCoil()
    End Sub
    Private Sub Button242_Click(sender As Object, e As EventArgs) Handles Button242.MouseDown
        AddressPublic = 242
        ShowCoil()
    End Sub
    Private Sub Button243_Click(sender As Object, e As EventArgs) Handles Button243.MouseDown
        AddressPublic = 243
        ShowCoil()
    End Sub
    Private Sub Button244_Click(sender As Object, e As EventArgs) Handles Button244.MouseDown
        AddressPublic = 244
        ShowCoil()
    End Sub
    Private Sub Button245_Click(sender As Object, e As EventArgs) Handles Button245.MouseDown
        AddressPublic = 245
        ShowCoil()
    End Sub
    Private Sub Button246_Click(sender As Object, e As EventArgs) Handles Button246.MouseDown
        AddressPublic = 246
        ShowCoil()
    End Sub
    ''' <summary>
    ''' If Btn_MdTcpFc05OnOFF throws for coil 247, Coil(247) and the colour of Btn(247) have already
    ''' changed. The next press flips them back and sends the opposite of the value that failed.
    ''' </summary>
    Private Sub Button247_Click(sender As Object, e As EventArgs) Handles Button247.MouseDown
        AddressPublic = 247
        ShowCoil()
    End Sub
    Private Sub Button248_Click(sender As Object, e As EventArgs) Handles Button248.MouseDown
        AddressPublic = 248
        ShowCoil()
    End Sub
    Private Sub Button249_Click(sender As Object, e As EventArgs) Handles Button249.MouseDown
        AddressPublic = 249
        ShowCoil()
    End Sub
    Private Sub Button250_Click(sender As Object, e As EventArgs) Handles Button250.MouseDown
        AddressPublic = 250
        ShowCoil()
    End Sub
    Private Sub Button251_Click(sender As Object, e As EventArgs) Handles Button251.MouseDown
        AddressPublic = 251
        ShowCoil()
    End Sub
    ''' <summary>
    ''' The next colour comes from the Coil flag, not from the current BackColor. A Btn(252) painted
    ''' Lime by other means while Coil(252) is not True is painted Lime again and sent 255 on the
    ''' next press.
    ''' </summary>
    Private Sub Button252_Click(sender As Object, e As EventArgs) Handles Button252.MouseDown
        AddressPublic = 252
        ShowCoil()
    End Sub
    Private Sub Button253_Click(sender As Object, e As EventArgs) Handles Button253.MouseDown
        AddressPublic = 253
        ShowCoil()
    End Sub
    Private Sub Button254_Click(sender As Object, e As EventArgs) Handles Button254.MouseDown
        AddressPublic = 254
        ShowCoil()
    End Sub
    ''' <summary>
    ''' 255 is FF in hexadecimal, the largest address in this range that fits in one byte. ShowCoil
    ''' passes it on as the full number, so nothing in this chain narrows it.
    ''' </summary>
    Private Sub Button255_Click(sender As Object, e As EventArgs) Handles Button255.MouseDown
        AddressPublic = 255
        ShowCoil()
    End Sub
    ''' <summary>
    ''' 256 is 100 in hexadecimal and needs nine bits. It reaches Btn_MdTcpFc05OnOFF as 256, because
    ''' neither this handler nor ShowCoil reduces the address to a byte.
    ''' </summary>
    Private Sub Button256_Click(sender As Object, e As EventArgs) Handles Button256.MouseDown
        AddressPublic = 256
        ShowCoil()
    End Sub
    Private Sub Button257_Click(sender As Object, e As EventArgs) Handles Button257.MouseDown
        AddressPublic = 257
        ShowCoil()
    End Sub
    Private Sub Button258_Click(sender As Object, e As EventArgs) Handles Button258.MouseDown
        AddressPublic = 258
        ShowCoil()
    End Sub
    Private Sub Button259_Click(sender As Object, e As EventArgs) Handles Button259.MouseDown
        AddressPublic = 259
        ShowCoil()
    End Sub
    Private Sub Button260_Click(sender As Object, e As EventArgs) Handles Button260.MouseDown
        AddressPublic = 260
        ShowCoil()
    End Sub
    Private Sub Button261_Click(sender As Object, e As EventArgs) Handles Button261.MouseDown
        AddressPublic = 261
        ShowCoil()
    End Sub
    Private Sub Button262_Click(sender As Object, e As EventArgs) Handles Button262.MouseDown
        AddressPublic = 262
        ShowCoil()
    End Sub
    Private Sub Button263_Click(sender As Object, e As EventArgs) Handles Button263.MouseDown
        AddressPublic = 263
        ShowCoil()
    End Sub
    Private Sub Button264_Click(sender As Object, e As EventArgs) Handles Button264.MouseDown
        AddressPublic = 264
        ShowCoil()
    End Sub
    Private Sub Button265_Click(sender As Object, e As EventArgs) Handles Button265.MouseDown
        AddressPublic = 265
        ShowCoil()
    End Sub
    Private Sub Button266_Click(sender As Object, e As EventArgs) Handles Button266.MouseDown
        AddressPublic = 266
        ShowCoil()
    End Sub
    Private Sub Button267_Click(sender As Object, e As EventArgs) Handles Button267.MouseDown
        AddressPublic = 267
        ShowCoil()
    End Sub
    Private Sub Button268_Click(sender As Object, e As EventArgs) Handles Button268.MouseDown
        AddressPublic = 268
        ShowCoil()
    End Sub
    Private Sub Button269_Click(sender As Object, e As EventArgs) Handles Button269.MouseDown
        AddressPublic = 269
        ShowCoil()
    End Sub
    Private Sub Button270_Click(sender As Object, e As EventArgs) Handles Button270.MouseDown
        AddressPublic = 270
        ShowCoil()
    End Sub
    Private Sub Button271_Click(sender As Object, e As EventArgs) Handles Button271.MouseDown
        AddressPublic = 271
        ShowCoil()
    End Sub
    Private Sub Button272_Click(sender As Object, e As EventArgs) Handles Button272.MouseDown
        AddressPublic = 272
        ShowCoil()
    End Sub
    Private Sub Button273_Click(sender As Object, e As EventArgs) Handles Button273.MouseDown
        AddressPublic = 273
        ShowCoil()
    End Sub
    Private Sub Button274_Click(sender As Object, e As EventArgs) Handles Button274.MouseDown
        AddressPublic = 274
        ShowCoil()
    End Sub
    Private Sub Button275_Click(sender As Object, e As EventArgs) Handles Button275.MouseDown
        AddressPublic = 275
        ShowCoil()
    End Sub
    Private Sub Button276_Click(sender As Object, e As EventArgs) Handles Button276.MouseDown
        AddressPublic = 276
        ShowCoil()
    End Sub
    ''' <summary>
    ''' The off path worked through: with Coil(277) True, a press stores 277, and ShowCoil sets
    ''' Coil(277) to False, paints Btn(277) MediumSeaGreen and calls Btn_MdTcpFc05OnOFF(277, 0).
    ''' </summary>
    Private Sub Button277_Click(sender As Object, e As EventArgs) Handles Button277.MouseDown
        AddressPublic = 277
        ShowCoil()
    End Sub
    Private Sub Button278_Click(sender As Object, e As EventArgs) Handles Button278.MouseDown
        AddressPublic = 278
        ShowCoil()
    End Sub
    Private Sub Button279_Click(sender As Object, e As EventArgs) Handles Button279.MouseDown
        AddressPublic = 279
        ShowCoil()
    End Sub
    Private Sub Button280_Click(sender As Object, e As EventArgs) Handles Button280.MouseDown
        AddressPublic = 280
        ShowCoil()
    End Sub
    Private Sub Button281_Click(sender As Object, e As EventArgs) Handles Button281.MouseDown
        AddressPublic = 281
        ShowCoil()
    End Sub
    Private Sub Button282_Click(sender As Object, e As EventArgs) Handles Button282.MouseDown
        AddressPublic = 282
        ShowCoil()
    End Sub
    Private Sub Button283_Click(sender As Object, e As EventArgs) Handles Button283.MouseDown
        AddressPublic = 283
        ShowCoil()
    End Sub
    Private Sub Button284_Click(sender As Object, e As EventArgs) Handles Button284.MouseDown
        AddressPublic = 284
        ShowCoil()
    End Sub
    Private Sub Button285_Click(sender As Object, e As EventArgs) Handles Button285.MouseDown
        AddressPublic = 285
        ShowCoil()
    End Sub
    Private Sub Button286_Click(sender As Object, e As EventArgs) Handles Button286.MouseDown
        AddressPublic = 286
        ShowCoil()
    End Sub
    Private Sub Button287_Click(sender As Object, e As EventArgs) Handles Button287.MouseDown
        AddressPublic = 287
        ShowCoil()
    End Sub
    Private Sub Button288_Click(sender As Object, e As EventArgs) Handles Button288.MouseDown
        AddressPublic = 288
        ShowCoil()
    End Sub
    Private Sub Button289_Click(sender As Object, e As EventArgs) Handles Button289.MouseDown
        AddressPublic = 289
        ShowCoil()
    End Sub
    Private Sub Button290_Click(sender As Object, e As EventArgs) Handles Button290.MouseDown
        AddressPublic = 290
        ShowCoil()
    End Sub
    Private Sub Button291_Click(sender As Object, e As EventArgs) Handles Button291.MouseDown
        AddressPublic = 291
        ShowCoil()
    End Sub
    Private Sub Button292_Click(sender As Object, e As EventArgs) Handles Button292.MouseDown
        AddressPublic = 292
        ShowCoil()
    End Sub
    Private Sub Button293_Click(sender As Object, e As EventArgs) Handles Button293.MouseDown
        AddressPublic = 293
        ShowCoil()
    End Sub
    Private Sub Button294_Click(sender As Object, e As EventArgs) Handles Button294.MouseDown
        AddressPublic = 294
        ShowCoil()
    End Sub
    Private Sub Button295_Click(sender As Object, e As EventArgs) Handles Button295.MouseDown
        AddressPublic = 295
        ShowCoil()
    End Sub
    Private Sub Button296_Click(sender As Object, e As EventArgs) Handles Button296.MouseDown
        AddressPublic = 296
        ShowCoil()
    End Sub
    Private Sub Button297_Click(sender As Object, e As EventArgs) Handles Button297.MouseDown
        AddressPublic = 297
        ShowCoil()
    End Sub
    Private Sub Button298_Click(sender As Object, e As EventArgs) Handles Button298.MouseDown
        AddressPublic = 298
        ShowCoil()
    End Sub
    Private Sub Button299_Click(sender As Object, e As EventArgs) Handles Button299.MouseDown
        AddressPublic = 299
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Coil 300 is the 12C used in the hex example further down, but pressing this button changes
    ''' no address field. The NumericUpDown pairs and AddressPublic are not linked by any code here.
    ''' </summary>
    Private Sub Button300_Click(sender As Object, e As EventArgs) Handles Button300.MouseDown
        AddressPublic = 300
        ShowCoil()
    End Sub
    Private Sub Button301_Click(sender As Object, e As EventArgs) Handles Button301.MouseDown
        AddressPublic = 301
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Presses on different buttons are handled one at a time on the UI thread. AddressPublic holds
    ''' 302 for the whole of this ShowCoil call unless something it calls processes pending window
    ''' messages.
    ''' </summary>
    Private Sub Button302_Click(sender As Object, e As EventArgs) Handles Button302.MouseDown
        AddressPublic = 302
        ShowCoil()
    End Sub
    Private Sub Button303_Click(sender As Object, e As EventArgs) Handles Button303.MouseDown
        AddressPublic = 303
        ShowCoil()
    End Sub
    Private Sub Button304_Click(sender As Object, e As EventArgs) Handles Button304.MouseDown
        AddressPublic = 304
        ShowCoil()
    End Sub
    Private Sub Button305_Click(sender As Object, e As EventArgs) Handles Button305.MouseDown
        AddressPublic = 305
        ShowCoil()
    End Sub
    Private Sub Button306_Click(sender As Object, e As EventArgs) Handles Button306.MouseDown
        AddressPublic = 306
        ShowCoil()
    End Sub
    Private Sub Button307_Click(sender As Object, e As EventArgs) Handles Button307.MouseDown
        AddressPublic = 307
        ShowCoil()
    End Sub
    Private Sub Button308_Click(sender As Object, e As EventArgs) Handles Button308.MouseDown
        AddressPublic = 308
        ShowCoil()
    End Sub
    Private Sub Button309_Click(sender As Object, e As EventArgs) Handles Button309.MouseDown
        AddressPublic = 309
        ShowCoil()
    End Sub
    Private Sub Button310_Click(sender As Object, e As EventArgs) Handles Button310.MouseDown
        AddressPublic = 310
        ShowCoil()
    End Sub
    Private Sub Button311_Click(sender As Object, e As EventArgs) Handles Button311.MouseDown
        AddressPublic = 311
        ShowCoil()
    End Sub
    Private Sub Button312_Click(sender As Object, e As EventArgs) Handles Button312.MouseDown
        AddressPublic = 312
        ShowCoil()
    End Sub
    Private Sub Button313_Click(sender As Object, e As EventArgs) Handles Button313.MouseDown
        AddressPublic = 313
        ShowCoil()
    End Sub
    Private Sub Button314_Click(sender As Object, e As EventArgs) Handles Button314.MouseDown
        AddressPublic = 314
        ShowCoil()
    End Sub
    Private Sub Button315_Click(sender As Object, e As EventArgs) Handles Button315.MouseDown
        AddressPublic = 315
        ShowCoil()
    End Sub
    Private Sub Button316_Click(sender As Object, e As EventArgs) Handles Button316.MouseDown
        AddressPublic = 316
        ShowCoil()
    End Sub
    Private Sub Button317_Click(sender As Object, e As EventArgs) Handles Button317.MouseDown
        AddressPublic = 317
        ShowCoil()
    End Sub
    Private Sub Button318_Click(sender As Object, e As EventArgs) Handles Button318.MouseDown
        AddressPublic = 318
        ShowCoil()
    End Sub
    Private Sub Button319_Click(sender As Object, e As EventArgs) Handles Button319.MouseDown
        AddressPublic = 319
        ShowCoil()
    End Sub
    ''' <summary>
    ''' 320 is 140 in hexadecimal. A hex field reading 140 names this coil, while a decimal field
    ''' reading 140 names the coil of Button140.
    ''' </summary>
    Private Sub Button320_Click(sender As Object, e As EventArgs) Handles Button320.MouseDown
        AddressPublic = 320
        ShowCoil()
    End Sub
    Private Sub Button321_Click(sender As Object, e As EventArgs) Handles Button321.MouseDown
        AddressPublic = 321
        ShowCoil()
    End Sub
    Private Sub Button322_Click(sender As Object, e As EventArgs) Handles Button322.MouseDown
        AddressPublic = 322
        ShowCoil()
    End Sub
    Private Sub Button323_Click(sender As Object, e As EventArgs) Handles Button323.MouseDown
        AddressPublic = 323
        ShowCoil()
    End Sub
    Private Sub Button324_Click(sender As Object, e As EventArgs) Handles Button324.MouseDown
        AddressPublic = 324
        ShowCoil()
    End Sub
    Private Sub Button325_Click(sender As Object, e As EventArgs) Handles Button325.MouseDown
        AddressPublic = 325
        ShowCoil()
    End Sub
    Private Sub Button326_Click(sender As Object, e As EventArgs) Handles Button326.MouseDown
        AddressPublic = 326
        ShowCoil()
    End Sub
    Private Sub Button327_Click(sender As Object, e As EventArgs) Handles Button327.MouseDown
        AddressPublic = 327
        ShowCoil()
    End Sub
    Private Sub Button328_Click(sender As Object, e As EventArgs) Handles Button328.MouseDown
        AddressPublic = 328
        ShowCoil()
    End Sub
    Private Sub Button329_Click(sender As Object, e As EventArgs) Handles Button329.MouseDown
        AddressPublic = 329
        ShowCoil()
    End Sub
    Private Sub Button330_Click(sender As Object, e As EventArgs) Handles Button330.MouseDown
        AddressPublic = 330
        ShowCoil()
    End Sub
    Private Sub Button331_Click(sender As Object, e As EventArgs) Handles Button331.MouseDown
        AddressPublic = 331
        ShowCoil()
    End Sub
    ''' <summary>
    ''' 332 is 14C in hexadecimal. Seen from a hex field, buttons 330 to 335 appear as 14A to 14F,
    ''' and 336 becomes 150.
    ''' </summary>
    Private Sub Button332_Click(sender As Object, e As EventArgs) Handles Button332.MouseDown
        AddressPublic = 332
        ShowCoil()
    End Sub
    Private Sub Button333_Click(sender As Object, e As EventArgs) Handles Button333.MouseDown
        AddressPublic = 333
        ShowCoil()
    End Sub
    Private Sub Button334_Click(sender As Object, e As EventArgs) Handles Button334.MouseDown
        AddressPublic = 334
        ShowCoil()
    End Sub
    Private Sub Button335_Click(sender As Object, e As EventArgs) Handles Button335.MouseDown
        AddressPublic = 335
        ShowCoil()
    End Sub
    Private Sub Button336_Click(sender As Object, e As EventArgs) Handles Button336.MouseDown
        AddressPublic = 336
        ShowCoil()
    End Sub
    Private Sub Button337_Click(sender As Object, e As EventArgs) Handles Button337.MouseDown
        AddressPublic = 337
        ShowCoil()
    End Sub
    Private Sub Button338_Click(sender As Object, e As EventArgs) Handles Button338.MouseDown
        AddressPublic = 338
        ShowCoil()
    End Sub
    Private Sub Button339_Click(sender As Object, e As EventArgs) Handles Button339.MouseDown
        AddressPublic = 339
        ShowCoil()
    End Sub
    Private Sub Button340_Click(sender As Object, e As EventArgs) Handles Button340.MouseDown
        AddressPublic = 340
        ShowCoil()
    End Sub
    Private Sub Button341_Click(sender As Object, e As EventArgs) Handles Button341.MouseDown
        AddressPublic = 341
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Only pointer presses reach this method. Code that calls Button342.PerformClick raises Click,
    ''' not MouseDown, and leaves coil 342 unchanged.
    ''' </summary>
    Private Sub Button342_Click(sender As Object, e As EventArgs) Handles Button342.MouseDown
        AddressPublic = 342
        ShowCoil()
    End Sub
    Private Sub Button343_Click(sender As Object, e As EventArgs) Handles Button343.MouseDown
        AddressPublic = 343
        ShowCoil()
    End Sub
    Private Sub Button344_Click(sender As Object, e As EventArgs) Handles Button344.MouseDown
        AddressPublic = 344
        ShowCoil()
    End Sub
    Private Sub Button345_Click(sender As Object, e As EventArgs) Handles Button345.MouseDown
        AddressPublic = 345
        ShowCoil()
    End Sub
    Private Sub Button346_Click(sender As Object, e As EventArgs) Handles Button346.MouseDown
        AddressPublic = 346
        ShowCoil()
    End Sub
    Private Sub Button347_Click(sender As Object, e As EventArgs) Handles Button347.MouseDown
        AddressPublic = 347
        ShowCoil()
    End Sub
    Private Sub Button348_Click(sender As Object, e As EventArgs) Handles Button348.MouseDown
        AddressPublic = 348
        ShowCoil()
    End Sub
    Private Sub Button349_Click(sender As Object, e As EventArgs) Handles Button349.MouseDown
        AddressPublic = 349
        ShowCoil()
    End Sub
    Private Sub Button350_Click(sender As Object, e As EventArgs) Handles Button350.MouseDown
        AddressPublic = 350
        ShowCoil()
    End Sub
    Private Sub Button351_Click(sender As Object, e As EventArgs) Handles Button351.MouseDown
        AddressPublic = 351
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Other code gets the same effect as this button by setting AddressPublic to 352 and calling
    ''' ShowCoil. The flag, the colour and the write all follow, since ShowCoil does not depend on
    ''' which control asked.
    ''' </summary>
    Private Sub Button352_Click(sender As Object, e As EventArgs) Handles Button352.MouseDown
        AddressPublic = 352
        ShowCoil()
    End Sub
    Private Sub Button353_Click(sender As Object, e As EventArgs) Handles Button353.MouseDown
        AddressPublic = 353
        ShowCoil()
    End Sub
    Private Sub Button354_Click(sender As Object, e As EventArgs) Handles Button354.MouseDown
        AddressPublic = 354
        ShowCoil()
    End Sub
    Private Sub Button355_Click(sender As Object, e As EventArgs) Handles Button355.MouseDown
        AddressPublic = 355
        ShowCoil()
    End Sub
    Private Sub Button356_Click(sender As Object, e As EventArgs) Handles Button356.MouseDown
        AddressPublic = 356
        ShowCoil()
    End Sub
    Private Sub Button357_Click(sender As Object, e As EventArgs) Handles Button357.MouseDown
        AddressPublic = 357
        ShowCoil()
    End Sub
    Private Sub Button358_Click(sender As Object, e As EventArgs) Handles Button358.MouseDown
        AddressPublic = 358
        ShowCoil()
    End Sub
    Private Sub Button359_Click(sender As Object, e As EventArgs) Handles Button359.MouseDown
        AddressPublic = 359
        ShowCoil()
    End Sub
    Private Sub Button360_Click(sender As Object, e As EventArgs) Handles Button360.MouseDown
        AddressPublic = 360
        ShowCoil()
    End Sub
    Private Sub Button361_Click(sender As Object, e As EventArgs) Handles Button361.MouseDown
        AddressPublic = 361
        ShowCoil()
    End Sub
    Private Sub Button362_Click(sender As Object, e As EventArgs) Handles Button362.MouseDown
        AddressPublic = 362
        ShowCoil()
    End Sub
    Private Sub Button363_Click(sender As Object, e As EventArgs) Handles Button363.MouseDown
        AddressPublic = 363
        ShowCoil()
    End Sub
    Private Sub Button364_Click(sender As Object, e As EventArgs) Handles Button364.MouseDown
        AddressPublic = 364
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Nothing filters repeats. AddressPublic already holding 365 from the previous press does not
    ''' skip the toggle, so every press flips coil 365 again.
    ''' </summary>
    Private Sub Button365_Click(sender As Object, e As EventArgs) Handles Button365.MouseDown
        AddressPublic = 365
        ShowCoil()
    End Sub
    Private Sub Button366_Click(sender As Object, e As EventArgs) Handles Button366.MouseDown
        AddressPublic = 366
        ShowCoil()
    End Sub
    Private Sub Button367_Click(sender As Object, e As EventArgs) Handles Button367.MouseDown
        AddressPublic = 367
        ShowCoil()
    End Sub
    Private Sub Button368_Click(sender As Object, e As EventArgs) Handles Button368.MouseDown
        AddressPublic = 368
        ShowCoil()
    End Sub
    Private Sub Button369_Click(sender As Object, e As EventArgs) Handles Button369.MouseDown
        AddressPublic = 369
        ShowCoil()
    End Sub
    Private Sub Button370_Click(sender As Object, e As EventArgs) Handles Button370.MouseDown
        AddressPublic = 370
        ShowCoil()
    End Sub
    Private Sub Button371_Click(sender As Object, e As EventArgs) Handles Button371.MouseDown
        AddressPublic = 371
        ShowCoil()
    End Sub
    Private Sub Button372_Click(sender As Object, e As EventArgs) Handles Button372.MouseDown
        AddressPublic = 372
        ShowCoil()
    End Sub
    Private Sub Button373_Click(sender As Object, e As EventArgs) Handles Button373.MouseDown
        AddressPublic = 373
        ShowCoil()
    End Sub
    Private Sub Button374_Click(sender As Object, e As EventArgs) Handles Button374.MouseDown
        AddressPublic = 374
        ShowCoil()
    End Sub
    Private Sub Button375_Click(sender As Object, e As EventArgs) Handles Button375.MouseDown
        AddressPublic = 375
        ShowCoil()
    End Sub
    Private Sub Button376_Click(sender As Object, e As EventArgs) Handles Button376.MouseDown
        AddressPublic = 376
        ShowCoil()
    End Sub
    ''' <summary>
    ''' 377 is 179 in hexadecimal, so a hex field showing 179 points to this button. Button179 is B3
    ''' in hex.
    ''' </summary>
    Private Sub Button377_Click(sender As Object, e As EventArgs) Handles Button377.MouseDown
        AddressPublic = 377
        ShowCoil()
    End Sub
    Private Sub Button378_Click(sender As Object, e As EventArgs) Handles Button378.MouseDown
        AddressPublic = 378
        ShowCoil()
    End Sub
    Private Sub Button379_Click(sender As Object, e As EventArgs) Handles Button379.MouseDown
        AddressPublic = 379
        ShowCoil()
    End Sub
    ''' <summary>
    ''' The toggle reads and writes only index 380 of Coil and Btn, so pressing this button never
    ''' changes the flag or colour of any other coil.
    ''' </summary>
    Private Sub Button380_Click(sender As Object, e As EventArgs) Handles Button380.MouseDown
        AddressPublic = 380
        ShowCoil()
    End Sub
    Private Sub Button381_Click(sender As Object, e As EventArgs) Handles Button381.MouseDown
        AddressPublic = 381
        ShowCoil()
    End Sub
    Private Sub Button382_Click(sender As Object, e As EventArgs) Handles Button382.MouseDown
        AddressPublic = 382
        ShowCoil()
    End Sub
    Private Sub Button383_Click(sender As Object, e As EventArgs) Handles Button383.MouseDown
        AddressPublic = 383
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Button384 carries the highest address and Button131 the lowest. 384 minus 131 plus 1 gives
    ''' the 254 handlers, one per coil with no gaps between them.
    ''' </summary>
    Private Sub Button384_Click(sender As Object, e As EventArgs) Handles Button384.MouseDown
        ' 384 is 180 in hexadecimal. Adding a Button385 would need a new handler like this one,
        ' and both Coil and Btn would have to grow to 386 elements.
        AddressPublic = 384
        ShowCoil()
    End Sub
    ''' <summary>
    ''' Toggles the coil at AddressPublic. It flips the stored flag, recolours that coil's button
    ''' and sends the new state with Btn_MdTcpFc05OnOFF. It takes no parameter, so every caller must
    ''' set AddressPublic first. A stale value would toggle the previously pressed coil again.
    ''' </summary>
    Private Sub ShowCoil()
        ' ByteSet is a Byte, whose range is 0 to 255, so both values it is given fit, at the
        ' bottom and top of that range. Each branch assigns it, so the call never relies on its
        ' default of 0.
        Dim ByteSet As Byte
        ' Coil and Btn must both hold an element at AddressPublic. For buttons 131 to 384, both
        ' arrays need at least 385 elements. Btn(n) must be the button whose handler sets n, or
        ' the wrong button changes colour. An index past the end raises IndexOutOfRangeException,
        ' and an empty Btn slot raises NullReferenceException before anything is sent.
        If Coil(AddressPublic) = True Then
            ' The test reads only the Coil flag, never the button colour or anything read back
            ' from the other end, so each press sends the opposite of what Coil holds. For
            ' example, if Coil(150) is True but coil 150 is already off at the other end, a press
            ' sends 0 again and paints it MediumSeaGreen.
            Coil(AddressPublic) = False
            ' MediumSeaGreen marks off and Lime marks on. The colour is the only place the state
            ' shows on the grid, so both branches must set it.
            Btn(AddressPublic).BackColor = Color.MediumSeaGreen
            ' Off is sent as 0. The colour is set before ByteSet here, but neither depends on the
            ' other, so their order within the branch does not change the outcome.
            ByteSet = 0
        Else
            ' A coil whose flag has never been set to True falls into this branch. The first press
            ' on any such button paints it Lime and calls Btn_MdTcpFc05OnOFF with 255.
            Coil(AddressPublic) = True
            ' Coil has already flipped before this line. If Btn(AddressPublic) is empty, the
            ' exception leaves Coil changed and sends nothing, and the next press flips the flag
            ' back.
            Btn(AddressPublic).BackColor = Color.Lime
            ' Btn_MdTcpFc05OnOFF therefore receives the state as the byte 255 or 0, not as the
            ' True or False held in Coil.
            ByteSet = 255
        End If
        ' The flag and colour change before this call, so they show the requested state whatever
        ' the write does. Only 255 for on and 0 for off are ever passed as the second argument.
        Btn_MdTcpFc05OnOFF(AddressPublic, ByteSet)
    End Sub
    ''' <summary>
    ''' Keeps the decimal and hexadecimal fields of the Fc01 pair equal. Setting the other control
    ''' raises its ValueChanged, which writes the same value back. NumericUpDown raises ValueChanged
    ''' only when the value actually changes, so the round trip stops after one step instead of
    ''' looping.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc01Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc01Address.ValueChanged
        ' The value is copied unchanged because both controls store the same Decimal; only the
        ' display base differs. Both controls of a pair need the same Minimum and Maximum.
        ' Otherwise a value legal in one raises ArgumentOutOfRangeException when copied to the
        ' other.
        NmrUD_MdTcpFc01AddressHex.Value = NmrUD_MdTcpFc01Address.Value
    End Sub
    ''' <summary>
    ''' Mirror of the decimal handler. Entering 12C here sets the decimal field to 300, whose
    ''' handler then copies 300 back and stops because nothing changed.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc01AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc01AddressHex.ValueChanged
        ' Suppose this field allows more than the decimal field, say the decimal Maximum is 300.
        ' Entering 12D, which is 301, is accepted here and then raises ArgumentOutOfRangeException
        ' on this line, leaving this field at 301 and the decimal field unchanged.
        NmrUD_MdTcpFc01Address.Value = NmrUD_MdTcpFc01AddressHex.Value
    End Sub
    ''' <summary>
    ''' Same two-way copy for the Fc02 pair, with the same need for matching Minimum and Maximum.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc02Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc02Address.ValueChanged
        ' Worked case: if the Fc02 decimal field goes from 15 to 16, this copies 16 to the hex
        ' field, which shows 10 when it displays hexadecimal. That field's handler copies 16 back,
        ' and no further event follows.
        NmrUD_MdTcpFc02AddressHex.Value = NmrUD_MdTcpFc02Address.Value
    End Sub
    ''' <summary>
    ''' Typed digits are not copied keystroke by keystroke. ValueChanged is raised when the control
    ''' commits its text as Value, such as on Enter, an arrow press or leaving the field. Typing 1A
    ''' in a hex-displaying field and pressing Enter copies 26 to the decimal field.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc02AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc02AddressHex.ValueChanged
        ' After either Fc02 handler has run, both fields hold the same Decimal, so code reading
        ' either of them gets the same address.
        NmrUD_MdTcpFc02Address.Value = NmrUD_MdTcpFc02AddressHex.Value
    End Sub
    ''' <summary>
    ''' Same two-way copy for the Fc03 pair, with the same need for matching Minimum and Maximum.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc03Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc03Address.ValueChanged
        ' Assigning Value from code also raises ValueChanged when the value differs. Any code that
        ' sets the Fc03 decimal field therefore updates the hex field through this handler as
        ' well.
        NmrUD_MdTcpFc03AddressHex.Value = NmrUD_MdTcpFc03Address.Value
    End Sub
    ''' <summary>
    ''' A change here raises the decimal field's ValueChanged, and its copy back equals this field's
    ''' value, so this handler does not run a second time. For example, typing 64 in a
    ''' hex-displaying Fc03 field sets 100 in the decimal field, which assigns 100 back, and nothing
    ''' more happens.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc03AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc03AddressHex.ValueChanged
        ' The Fc01, Fc02 and Fc03 pairs are independent. Each of these handlers writes exactly one
        ' other control, so changing one pair never touches another pair or AddressPublic.
        NmrUD_MdTcpFc03Address.Value = NmrUD_MdTcpFc03AddressHex.Value
    End Sub
End Class
