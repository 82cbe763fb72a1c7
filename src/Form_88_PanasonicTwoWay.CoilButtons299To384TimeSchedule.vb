Option Explicit On
Option Strict On


Partial Public Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler is wired to MouseDown rather than Click, so the coil toggles on press of any
    ''' mouse button, right button included. Keyboard activation with Space or Enter does not toggle
    ''' it. All 86 handlers follow the same pattern, with the address equal to the button number.
    ''' </summary>
    Private Sub Button299_Click(sender As Object, e As EventArgs) Handles Button299.MouseDown
        ' AddressPublic is a form-level field, not a parameter, so this assignment must come
        ' before the call below; SetCoilOnOff reads the field to pick which coil and which button
        ' to change.
        AddressPublic = 299

        ' The mouse event runs on the UI thread, so the button colour change made inside
        ' SetCoilOnOff touches the Btn controls directly, with no marshalling.
        Call SetCoilOnOff()
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, ties each handler to its button, so a handler
    ''' copied from a neighbour needs both its Handles target and its address changed together, or
    ''' one button will toggle another coil.
    ''' </summary>
    Private Sub Button300_Click(sender As Object, e As EventArgs) Handles Button300.MouseDown
        ' Worked example: the first press of Button300 finds Coil(300) False, sets it True, paints
        ' Btn(300) Pink and sends 255 for address 300.
        AddressPublic = 300

        ' A second press of Button300 finds Coil(300) True, sets it False, paints Btn(300)
        ' MediumSeaGreen and sends 0; each press alternates, so two quick presses send on and then
        ' off.
        Call SetCoilOnOff()
    End Sub
    Private Sub Button301_Click(sender As Object, e As EventArgs) Handles Button301.MouseDown
        AddressPublic = 301

        Call SetCoilOnOff()
    End Sub
    Private Sub Button302_Click(sender As Object, e As EventArgs) Handles Button302.MouseDown
        AddressPublic = 302

        Call SetCoilOnOff()
    End Sub
    Private Sub Button303_Click(sender As Object, e As EventArgs) Handles Button303.MouseDown
        AddressPublic = 303

        Call SetCoilOnOff()
    End Sub
    Private Sub Button304_Click(sender As Object, e As EventArgs) Handles Button304.MouseDown
        AddressPublic = 304

        Call SetCoilOnOff()
    End Sub
    Private Sub Button305_Click(sender As Object, e As EventArgs) Handles Button305.MouseDown
        AddressPublic = 305

        Call SetCoilOnOff()
    End Sub
    Private Sub Button306_Click(sender As Object, e As EventArgs) Handles Button306.MouseDown
        AddressPublic = 306

        Call SetCoilOnOff()
    End Sub
    Private Sub Button307_Click(sender As Object, e As EventArgs) Handles Button307.MouseDown
        AddressPublic = 307

        Call SetCoilOnOff()
    End Sub
    Private Sub Button308_Click(sender As Object, e As EventArgs) Handles Button308.MouseDown
        AddressPublic = 308

        Call SetCoilOnOff()
    End Sub
    Private Sub Button309_Click(sender As Object, e As EventArgs) Handles Button309.MouseDown
        AddressPublic = 309

        Call SetCoilOnOff()
    End Sub
    Private Sub Button310_Click(sender As Object, e As EventArgs) Handles Button310.MouseDown
        AddressPublic = 310

        Call SetCoilOnOff()
    End Sub
    Private Sub Button311_Click(sender As Object, e As EventArgs) Handles Button311.MouseDown
        AddressPublic = 311

        Call SetCoilOnOff()
    End Sub
    Private Sub Button312_Click(sender As Object, e As EventArgs) Handles Button312.MouseDown
        AddressPublic = 312

        Call SetCoilOnOff()
    End Sub
    Private Sub Button313_Click(sender As Object, e As EventArgs) Handles Button313.MouseDown
        AddressPublic = 313

        Call SetCoilOnOff()
    End Sub
    Private Sub Button314_Click(sender As Object, e As EventArgs) Handles Button314.MouseDown
        AddressPublic = 314

        Call SetCoilOnOff()
    End Sub
    Private Sub Button315_Click(sender As Object, e As EventArgs) Handles Button315.MouseDown
        AddressPublic = 315

        Call SetCoilOnOff()
    End Sub
    Private Sub Button316_Click(sender As Object, e As EventArgs) Handles Button316.MouseDown
        AddressPublic = 316

        Call SetCoilOnOff()
    End Sub
    Private Sub Button317_Click(sender As Object, e As EventArgs) Handles Button317.MouseDown
        AddressPublic = 317

        Call SetCoilOnOff()
    End Sub
    Private Sub Button318_Click(sender As Object, e As EventArgs) Handles Button318.MouseDown
        AddressPublic = 318

        Call SetCoilOnOff()
    End Sub
    Private Sub Button319_Click(sender As Object, e As EventArgs) Handles Button319.MouseDown
        AddressPublic = 319

        Call SetCoilOnOff()
    End Sub
    Private Sub Button320_Click(sender As Object, e As EventArgs) Handles Button320.MouseDown
        ' The number written here must equal the digits in the Handles target, because the same
        ' value picks both the coil written and the button recoloured; Button320 sends for address
        ' 320.
        AddressPublic = 320

        Call SetCoilOnOff()
    End Sub
    Private Sub Button321_Click(sender As Object, e As EventArgs) Handles Button321.MouseDown
        AddressPublic = 321

        Call SetCoilOnOff()
    End Sub
    Private Sub Button322_Click(sender As Object, e As EventArgs) Handles Button322.MouseDown
        AddressPublic = 322

        Call SetCoilOnOff()
    End Sub
    Private Sub Button323_Click(sender As Object, e As EventArgs) Handles Button323.MouseDown
        AddressPublic = 323

        Call SetCoilOnOff()
    End Sub
    Private Sub Button324_Click(sender As Object, e As EventArgs) Handles Button324.MouseDown
        AddressPublic = 324

        Call SetCoilOnOff()
    End Sub
    Private Sub Button325_Click(sender As Object, e As EventArgs) Handles Button325.MouseDown
        AddressPublic = 325

        Call SetCoilOnOff()
    End Sub
    Private Sub Button326_Click(sender As Object, e As EventArgs) Handles Button326.MouseDown
        AddressPublic = 326

        Call SetCoilOnOff()
    End Sub
    Private Sub Button327_Click(sender As Object, e As EventArgs) Handles Button327.MouseDown
        AddressPublic = 327

        Call SetCoilOnOff()
    End Sub
    Private Sub Button328_Click(sender As Object, e As EventArgs) Handles Button328.MouseDown
        ' Coil holds only the state this form last sent, so if coil 328 is changed by other means
        ' its entry stays as it was, and the next press of Button328 sends the opposite of that
        ' stale entry.
        AddressPublic = 328

        Call SetCoilOnOff()
    End Sub
    Private Sub Button329_Click(sender As Object, e As EventArgs) Handles Button329.MouseDown
        AddressPublic = 329

        Call SetCoilOnOff()
    End Sub
    Private Sub Button330_Click(sender As Object, e As EventArgs) Handles Button330.MouseDown
        AddressPublic = 330

        Call SetCoilOnOff()
    End Sub
    Private Sub Button331_Click(sender As Object, e As EventArgs) Handles Button331.MouseDown
        AddressPublic = 331

        Call SetCoilOnOff()
    End Sub
    Private Sub Button332_Click(sender As Object, e As EventArgs) Handles Button332.MouseDown
        AddressPublic = 332

        Call SetCoilOnOff()
    End Sub
    Private Sub Button333_Click(sender As Object, e As EventArgs) Handles Button333.MouseDown
        AddressPublic = 333

        Call SetCoilOnOff()
    End Sub
    Private Sub Button334_Click(sender As Object, e As EventArgs) Handles Button334.MouseDown
        AddressPublic = 334

        Call SetCoilOnOff()
    End Sub
    Private Sub Button335_Click(sender As Object, e As EventArgs) Handles Button335.MouseDown
        AddressPublic = 335

        Call SetCoilOnOff()
    End Sub
    Private Sub Button336_Click(sender As Object, e As EventArgs) Handles Button336.MouseDown
        AddressPublic = 336

        Call SetCoilOnOff()
    End Sub
    Private Sub Button337_Click(sender As Object, e As EventArgs) Handles Button337.MouseDown
        AddressPublic = 337

        Call SetCoilOnOff()
    End Sub
    Private Sub Button338_Click(sender As Object, e As EventArgs) Handles Button338.MouseDown
        AddressPublic = 338

        Call SetCoilOnOff()
    End Sub
    Private Sub Button339_Click(sender As Object, e As EventArgs) Handles Button339.MouseDown
        AddressPublic = 339

        Call SetCoilOnOff()
    End Sub
    Private Sub Button340_Click(sender As Object, e As EventArgs) Handles Button340.MouseDown
        ' Each address keeps its own entry in Coil, so pressing Button340 leaves Coil(300) and
        ' every other entry as it was, and the buttons may be pressed in any order.
        AddressPublic = 340

        Call SetCoilOnOff()
    End Sub
    Private Sub Button341_Click(sender As Object, e As EventArgs) Handles Button341.MouseDown
        AddressPublic = 341

        Call SetCoilOnOff()
    End Sub
    Private Sub Button342_Click(sender As Object, e As EventArgs) Handles Button342.MouseDown
        AddressPublic = 342

        Call SetCoilOnOff()
    End Sub
    Private Sub Button343_Click(sender As Object, e As EventArgs) Handles Button343.MouseDown
        AddressPublic = 343

        Call SetCoilOnOff()
    End Sub
    Private Sub Button344_Click(sender As Object, e As EventArgs) Handles Button344.MouseDown
        AddressPublic = 344

        Call SetCoilOnOff()
    End Sub
    Private Sub Button345_Click(sender As Object, e As EventArgs) Handles Button345.MouseDown
        AddressPublic = 345

        Call SetCoilOnOff()
    End Sub
    Private Sub Button346_Click(sender As Object, e As EventArgs) Handles Button346.MouseDown
        AddressPublic = 346

        Call SetCoilOnOff()
    End Sub
    Private Sub Button347_Click(sender As Object, e As EventArgs) Handles Button347.MouseDown
        AddressPublic = 347

        Call SetCoilOnOff()
    End Sub
    Private Sub Button348_Click(sender As Object, e As EventArgs) Handles Button348.MouseDown
        AddressPublic = 348

        Call SetCoilOnOff()
    End Sub
    Private Sub Button349_Click(sender As Object, e As EventArgs) Handles Button349.MouseDown
        AddressPublic = 349

        Call SetCoilOnOff()
    End Sub
    Private Sub Button350_Click(sender As Object, e As EventArgs) Handles Button350.MouseDown
        AddressPublic = 350

        Call SetCoilOnOff()
    End Sub
    Private Sub Button351_Click(sender As Object, e As EventArgs) Handles Button351.MouseDown
        AddressPublic = 351

        Call SetCoilOnOff()
    End Sub
    Private Sub Button352_Click(sender As Object, e As EventArgs) Handles Button352.MouseDown
        AddressPublic = 352

        Call SetCoilOnOff()
    End Sub
    Private Sub Button353_Click(sender As Object, e As EventArgs) Handles Button353.MouseDown
        AddressPublic = 353

        Call SetCoilOnOff()
    End Sub
    Private Sub Button354_Click(sender As Object, e As EventArgs) Handles Button354.MouseDown
        AddressPublic = 354

        Call SetCoilOnOff()
    End Sub
    Private Sub Button355_Click(sender As Object, e As EventArgs) Handles Button355.MouseDown
        AddressPublic = 355

        Call SetCoilOnOff()
    End Sub
    Private Sub Button356_Click(sender As Object, e As EventArgs) Handles Button356.MouseDown
        ' AddressPublic is overwritten on every press and never reset, so after this handler
        ' returns it still holds 356 until another coil button is pressed.
        AddressPublic = 356

        Call SetCoilOnOff()
    End Sub
    Private Sub Button357_Click(sender As Object, e As EventArgs) Handles Button357.MouseDown
        AddressPublic = 357

        Call SetCoilOnOff()
    End Sub
    Private Sub Button358_Click(sender As Object, e As EventArgs) Handles Button358.MouseDown
        AddressPublic = 358

        Call SetCoilOnOff()
    End Sub
    Private Sub Button359_Click(sender As Object, e As EventArgs) Handles Button359.MouseDown
        AddressPublic = 359

        Call SetCoilOnOff()
    End Sub
    Private Sub Button360_Click(sender As Object, e As EventArgs) Handles Button360.MouseDown
        AddressPublic = 360

        Call SetCoilOnOff()
    End Sub
    Private Sub Button361_Click(sender As Object, e As EventArgs) Handles Button361.MouseDown
        AddressPublic = 361

        Call SetCoilOnOff()
    End Sub
    Private Sub Button362_Click(sender As Object, e As EventArgs) Handles Button362.MouseDown
        AddressPublic = 362

        Call SetCoilOnOff()
    End Sub
    Private Sub Button363_Click(sender As Object, e As EventArgs) Handles Button363.MouseDown
        AddressPublic = 363

        Call SetCoilOnOff()
    End Sub
    Private Sub Button364_Click(sender As Object, e As EventArgs) Handles Button364.MouseDown
        AddressPublic = 364

        Call SetCoilOnOff()
    End Sub
    Private Sub Button365_Click(sender As Object, e As EventArgs) Handles Button365.MouseDown
        AddressPublic = 365

        Call SetCoilOnOff()
    End Sub
    Private Sub Button366_Click(sender As Object, e As EventArgs) Handles Button366.MouseDown
        AddressPublic = 366

        Call SetCoilOnOff()
    End Sub
    Private Sub Button367_Click(sender As Object, e As EventArgs) Handles Button367.MouseDown
        AddressPublic = 367

        Call SetCoilOnOff()
    End Sub
    Private Sub Button368_Click(sender As Object, e As EventArgs) Handles Button368.MouseDown
        AddressPublic = 368

        Call SetCoilOnOff()
    End Sub
    Private Sub Button369_Click(sender As Object, e As EventArgs) Handles Button369.MouseDown
        AddressPublic = 369

        Call SetCoilOnOff()
    End Sub
    Private Sub Button370_Click(sender As Object, e As EventArgs) Handles Button370.MouseDown
        AddressPublic = 370

        Call SetCoilOnOff()
    End Sub
    Private Sub Button371_Click(sender As Object, e As EventArgs) Handles Button371.MouseDown
        AddressPublic = 371

        Call SetCoilOnOff()
    End Sub
    Private Sub Button372_Click(sender As Object, e As EventArgs) Handles Button372.MouseDown
        AddressPublic = 372

        Call SetCoilOnOff()
    End Sub
    Private Sub Button373_Click(sender As Object, e As EventArgs) Handles Button373.MouseDown
        AddressPublic = 373

        Call SetCoilOnOff()
    End Sub
    Private Sub Button374_Click(sender As Object, e As EventArgs) Handles Button374.MouseDown
        AddressPublic = 374

        Call SetCoilOnOff()
    End Sub
    Private Sub Button375_Click(sender As Object, e As EventArgs) Handles Button375.MouseDown
        AddressPublic = 375

        Call SetCoilOnOff()
    End Sub
    Private Sub Button376_Click(sender As Object, e As EventArgs) Handles Button376.MouseDown
        AddressPublic = 376

        Call SetCoilOnOff()
    End Sub
    Private Sub Button377_Click(sender As Object, e As EventArgs) Handles Button377.MouseDown
        AddressPublic = 377

        Call SetCoilOnOff()
    End Sub
    Private Sub Button378_Click(sender As Object, e As EventArgs) Handles Button378.MouseDown
        AddressPublic = 378

        Call SetCoilOnOff()
    End Sub
    Private Sub Button379_Click(sender As Object, e As EventArgs) Handles Button379.MouseDown
        AddressPublic = 379

        Call SetCoilOnOff()
    End Sub
    Private Sub Button380_Click(sender As Object, e As EventArgs) Handles Button380.MouseDown
        AddressPublic = 380

        Call SetCoilOnOff()
    End Sub
    Private Sub Button381_Click(sender As Object, e As EventArgs) Handles Button381.MouseDown
        AddressPublic = 381

        Call SetCoilOnOff()
    End Sub
    Private Sub Button382_Click(sender As Object, e As EventArgs) Handles Button382.MouseDown
        AddressPublic = 382

        Call SetCoilOnOff()
    End Sub
    Private Sub Button383_Click(sender As Object, e As EventArgs) Handles Button383.MouseDown
        AddressPublic = 383

        Call SetCoilOnOff()
    End Sub
    Private Sub Button384_Click(sender As Object, e As EventArgs) Handles Button384.MouseDown
        ' 384 is the highest address set in these handlers and 299 the lowest, so Coil and Btn
        ' must both accept every index from 299 to 384.
        AddressPublic = 384

        Call SetCoilOnOff()
    End Sub
    ''' <summary>
    ''' Toggles the coil at AddressPublic from the state this form last sent, not from a value read
    ''' back from the device. Local state and button colour change before the write is sent, so the
    ''' screen shows the requested state, not a confirmed one.
    ''' </summary>
    Private Sub SetCoilOnOff()
        ' Holds the value sent to the device; both branches below assign it, so its default of 0
        ' never decides the write.
        Dim CoilOnOff As Byte
        ' Pink means on and MediumSeaGreen means off. A coil never toggled is False, so its first
        ' press always turns it on.
        If Coil(AddressPublic) = True Then
            ' The entry is cleared before the write is sent, so the next press of this button
            ' takes the Else branch whatever the write does.
            Coil(AddressPublic) = False
            ' Btn is indexed with the same address as Coil, so the entry at each address must be
            ' the button that owns that coil, or a different button changes colour.
            Btn(AddressPublic).BackColor = Color.MediumSeaGreen
            CoilOnOff = 0
        Else
            Coil(AddressPublic) = True
            Btn(AddressPublic).BackColor = Color.Pink
            ' Only 0 and 255 are ever passed. They line up with the Modbus function 05 on and off
            ' codes, FF00 and 0000 hex, with 255 meaning on.
            CoilOnOff = 255
        End If

        ' Sent after the local toggle, so AddressPublic and Coil already hold the new state when
        ' the write goes out.
        Call Btn_MdTcpFc05OnOFF(AddressPublic, CoilOnOff)
    End Sub
    Private Delegate Sub UpdateFormDelegate()
    ''' <summary>
    ''' Wired to Click, unlike the coil buttons, so this button also responds to Space or Enter when
    ''' focused and, with the mouse, acts only after a full press and release.
    ''' </summary>
    Private Sub Btn_TimeSchedule_Click(sender As Object, e As EventArgs) Handles Btn_TimeSchedule.Click

        ' Every press rebuilds the grid from scratch, so any values typed into it earlier are
        ' discarded.
        DGV_TimeSchedule.Rows.Clear()
        ' Enables the grid so the schedule cells can be edited once it is laid out.
        DGV_TimeSchedule.Enabled = True
        ' With copy disabled, Ctrl+C on the grid puts nothing on the clipboard.
        DGV_TimeSchedule.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

        ' Row 0 serves as the label row, not as data, so schedule entries occupy rows 1 to 49.
        DGV_TimeSchedule.RowCount = 50
        ' If the grid has no columns yet, setting RowCount above first adds one text column and
        ' this line brings the total to 20; on later presses Rows.Clear leaves the 20 columns in
        ' place, so only the 50 rows are rebuilt.
        DGV_TimeSchedule.ColumnCount = 20

        ' Wide enough for the row 0 header text set below.
        DGV_TimeSchedule.RowHeadersWidth = 140

        ' AllCells sizes each column to its widest cell, label row included, so the padded labels
        ' below set the minimum column widths.
        DGV_TimeSchedule.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        ' Row heights follow the tallest cell in each row, header included, so any row whose
        ' content needs more room grows instead of clipping.
        DGV_TimeSchedule.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        ' The leading space only pads the text shown in the corner cell.
        DGV_TimeSchedule.TopLeftHeaderCell.Value = " Modbus TCP"

        ' Only row 0 is given header text, so rows 1 to 49 show blank row headers.
        DGV_TimeSchedule.Rows(0).HeaderCell.Value = "FunCtion 01"

        ' Together with the loop below, which colours every cell of row 0, this marks the whole
        ' label row, header included, in one colour.
        DGV_TimeSchedule.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

        ' The upper bound 19 must match ColumnCount 20. A smaller ColumnCount would make
        ' Columns(ab) throw.
        For ab As Integer = 0 To 19 Step 1
            ' Sorting is disabled so the label row in row 0 cannot be sorted away from the top.
            DGV_TimeSchedule.Columns(ab).SortMode = DataGridViewColumnSortMode.NotSortable
            ' The grid indexer takes the column first and the row second, so (ab, 0) walks along
            ' row 0; for ab = 3 it colours the column 3 label cell.
            DGV_TimeSchedule(ab, 0).Style.BackColor = Color.Aqua
        Next

        ' Column layout: 0 start date, 1 end date, 2 start time, 3 group, 4 end time, 5 group, 6
        ' to 12 Monday through Sunday.
        DGV_TimeSchedule(0, 0).Value = " 開始日期 "
        ' Row 0 is not made read-only here and the grid was enabled above, so these labels are
        ' ordinary cell values that can be typed over until the next press rebuilds them.
        DGV_TimeSchedule(1, 0).Value = " 結束日期 "
        DGV_TimeSchedule(2, 0).Value = " 開始時間 "
        ' Columns 3 and 5 get the same label text, so code reading the grid must tell them apart
        ' by column index, not by label.
        DGV_TimeSchedule(3, 0).Value = " 群組 "
        DGV_TimeSchedule(4, 0).Value = " 結束時間 "
        DGV_TimeSchedule(5, 0).Value = " 群組 "
        ' The weekday labels carry two trailing spaces against one on the date and time labels,
        ' which makes columns 6 to 12 slightly wider under AllCells sizing.
        DGV_TimeSchedule(6, 0).Value = " 星期一  "
        DGV_TimeSchedule(7, 0).Value = " 星期二  "
        DGV_TimeSchedule(8, 0).Value = " 星期三  "
        DGV_TimeSchedule(9, 0).Value = " 星期四  "
        DGV_TimeSchedule(10, 0).Value = " 星期五  "
        DGV_TimeSchedule(11, 0).Value = " 星期六  "
        DGV_TimeSchedule(12, 0).Value = " 星期日  "
        ' Columns 13 to 15 get blank labels. Columns 16 to 19 get no label and stay empty, though
        ' they are still coloured Aqua by the loop above.
        DGV_TimeSchedule(13, 0).Value = "    "
        ' Four spaces give column 14 the same minimum width as column 13 under AllCells sizing.
        DGV_TimeSchedule(14, 0).Value = "    "
        ' Column 15 is the last labelled column, so the widths of columns 16 to 19 come from their
        ' own content alone.
        DGV_TimeSchedule(15, 0).Value = "    "

    End Sub

End Class
