Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lays out every function tab from the FC01 tab and fills the coil button table. It reads
    ''' designer-created controls, so it must run after InitializeComponent, or the first control
    ''' access throws NullReferenceException. Btn must already be allocated with an upper bound of
    ''' at least 384, or the last assignments throw IndexOutOfRangeException.
    ''' </summary>
    Private Sub Initial_Setup()

        ' Function tabs 07 and 09 to 14 get a blank header, and only FC08 keeps a caption; the
        ' tabs for 01 to 06, 15 and 16 keep their designer text.
        TabPageTcpFc07.Text = ""
        ' The FC08 caption is a literal, spaces included, so whatever the designer shows for this
        ' page is replaced by exactly this string each time the method runs; edit the caption
        ' here, not in the designer.
        TabPageTcpFc08.Text = "08  Diagnostics  "
        ' An empty string leaves each page in its TabControl and still selectable from code, for
        ' example through SelectedTab; only the header string is cleared, and the controls on the
        ' page are not touched.
        TabPageTcpFc09.Text = ""
        TabPageTcpFc10.Text = ""
        TabPageTcpFc11.Text = ""
        TabPageTcpFc12.Text = ""
        TabPageTcpFc13.Text = ""
        TabPageTcpFc14.Text = ""

        ' These group boxes start hidden, and nothing in this method shows them again.
        GroupBox1.Visible = False
        ' A hidden group box hides every control inside it, because a child is drawn only while
        ' its container is visible; the children keep their own Visible values and appear again if
        ' the box is made visible.
        GroupBox2.Visible = False
        GroupBox3.Visible = False
        GroupBox4.Visible = False
        GroupBox5.Visible = False
        GroupBox6.Visible = False

        ' All six coil tab pages get a blank header, whatever text the designer gave them.
        TabPage_Coil_001_064.Text = ""
        ' Like the function tabs, the coil pages only lose their header text here; their child
        ' controls, including the coil buttons gathered into Btn at the end of this method, are
        ' not changed by this step.
        TabPage_Coil_065_128.Text = ""
        TabPage_Coil_129_192.Text = ""
        TabPage_Coil_193_256.Text = ""
        TabPage_Coil_257_320.Text = ""
        TabPage_Coil_321_384.Text = ""

        ' Only the first three coil pages are hidden here; the pages for 193 to 384 keep their
        ' designer visibility.
        TabPage_Modbus_TCP.Visible = True
        ' These three visibility lines touch different pages and read nothing, so their order
        ' among themselves does not matter.
        TabPage_Coil_001_064.Visible = False
        TabPage_Coil_065_128.Visible = False
        TabPage_Coil_129_192.Visible = False

        ''-- FC01
        Dgv_MdTcpFc01_straight.Location = Dgv_MdTcpFc01.Location

        ''-- FC02
        GpBox_MdTcpFc02.Location = GpBox_MdTcpFc01.Location
        ' FC01 is the layout template. At runtime every FCxx control is moved onto its FC01
        ' counterpart, so any designer position set on the other tabs is overwritten. To move a
        ' field on all tabs, move it on FC01 only. Location is relative to the parent container,
        ' so a copy lands in the same place only while each control has the same parent
        ' arrangement as its FC01 counterpart.
        Lbl_MdTcpFc02ID.Location = Lbl_MdTcpFc01ID.Location
        ' Every right-hand side in these blocks is an FC01 control, and the only FC01 control this
        ' method moves is Dgv_MdTcpFc01_straight, which is never used as a source; so the copies
        ' can run in any order, and a second call gives the same layout.
        Lbl_MdTcpFc02Station.Location = Lbl_MdTcpFc01Station.Location
        Lbl_MdTcpFc02Function.Location = Lbl_MdTcpFc01Function.Location
        Lbl_MdTcpFc02Address.Location = Lbl_MdTcpFc01Address.Location
        ' The hex address label and its input are positioned separately from the decimal ones, so
        ' both address columns line up with FC01's only because both pairs are copied.
        Lbl_MdTcpFc02AddressHex.Location = Lbl_MdTcpFc01AddressHex.Location
        Lbl_MdTcpFc02Qty.Location = Lbl_MdTcpFc01Qty.Location
        ' Point is a structure, so each assignment copies the coordinates once; if FC01's control
        ' is moved later, the FC02 control stays where it was put here.
        NmrUD_MdTcpFc02ID.Location = NmrUD_MdTcpFc01ID.Location
        NmrUD_MdTcpFc02Station.Location = NmrUD_MdTcpFc01Station.Location
        Txt_MdTcpFc02Function.Location = Txt_MdTcpFc01Function.Location
        NmrUD_MdTcpFc02Address.Location = NmrUD_MdTcpFc01Address.Location
        NmrUD_MdTcpFc02AddressHex.Location = NmrUD_MdTcpFc01AddressHex.Location
        NmrUD_MdTcpFc02Qty.Location = NmrUD_MdTcpFc01Qty.Location
        ' Only the position is copied, so if the FC02 read button is wider than FC01's in the
        ' designer, it extends further right from the same top-left corner.
        Btn_MdTcpFc02Read.Location = Btn_MdTcpFc01Read.Location
        ' Record times and sampling seconds are copied as caption and input pairs; dropping one
        ' line of a pair leaves that control at its designer spot while its partner moves.
        Lbl_MdTcpFc02RecordTimes.Location = Lbl_MdTcpFc01RecordTimes.Location
        Lbl_MdTcpFc02SamplingSec.Location = Lbl_MdTcpFc01SamplingSec.Location
        NmrUD_MdTcpFc02RecordTimes.Location = NmrUD_MdTcpFc01RecordTimes.Location
        NmrUD_MdTcpFc02SamplingSec.Location = NmrUD_MdTcpFc01SamplingSec.Location
        ' Moving a check box changes neither its Checked state nor its parent, so the value set in
        ' the designer and any event handlers attached to it carry over unchanged.
        CkBox_MdTcpFc02Active.Location = CkBox_MdTcpFc01Active.Location
        CkBox_MdTcpFc02Log.Location = CkBox_MdTcpFc01Log.Location
        ' This method changes neither grid's visibility nor its z-order, so which of the two
        ' overlapping FC02 grids is seen is not decided here.
        Dgv_MdTcpFc02.Location = Dgv_MdTcpFc01.Location
        ' The straight grid is placed on FC01's regular grid, not on FC01's straight grid. This
        ' gives the same point only because FC01's straight grid was itself moved onto its regular
        ' grid. Both grids of each tab then overlap exactly, here and for FC03 and FC04.
        Dgv_MdTcpFc02_straight.Location = Dgv_MdTcpFc01.Location
        ' Changing Location does not reparent a control, so these radio buttons stay in whatever
        ' container groups them in the designer, and their mutual exclusion is unchanged.
        RdBtn_MdTcpFc02Up.Location = RdBtn_MdTcpFc01Up.Location
        RdBtn_MdTcpFc02Down.Location = RdBtn_MdTcpFc01Down.Location
        CkBox_MdTcpFc02AutoSaveCsv.Location = CkBox_MdTcpFc01AutoSaveCsv.Location
        ' The three file-name boxes are copied one by one; if one line is removed, that box stays
        ' at its designer position while the other two move to FC01's spots.
        Txt_MdTcpFc02SaveFileNameInput.Location = Txt_MdTcpFc01SaveFileNameInput.Location
        Txt_MdTcpFc02SaveFileNameDate.Location = Txt_MdTcpFc01SaveFileNameDate.Location
        Txt_MdTcpFc02SaveFileName.Location = Txt_MdTcpFc01SaveFileName.Location
        ' The save and clear buttons take FC01's spots just as the grid does, so, with the same
        ' parent arrangement, they keep the same offset from Dgv_MdTcpFc02 that FC01's buttons
        ' have from Dgv_MdTcpFc01.
        Btn_MdTcpFc02SaveCsv.Location = Btn_MdTcpFc01SaveCsv.Location
        Btn_MdTcpFc02ClearDgv.Location = Btn_MdTcpFc01ClearDgv.Location
        ' The send and receive boxes only move, so their width and height stay as set in the
        ' designer for this tab.
        Txt_MdTcpFc02SendMSg.Location = Txt_MdTcpFc01SendMSg.Location
        Txt_MdTcpFc02ReceiveMsg.Location = Txt_MdTcpFc01ReceiveMsg.Location

        ''-- FC03
        GpBox_MdTcpFc03.Location = GpBox_MdTcpFc01.Location
        ' The FC03 block repeats FC02's list line for line, 32 assignments counting the group box;
        ' nothing loops over the tabs, so a control added to FC01's layout needs its own line in
        ' each block that should follow it.
        Lbl_MdTcpFc03ID.Location = Lbl_MdTcpFc01ID.Location
        Lbl_MdTcpFc03Station.Location = Lbl_MdTcpFc01Station.Location
        Lbl_MdTcpFc03Function.Location = Lbl_MdTcpFc01Function.Location
        Lbl_MdTcpFc03Address.Location = Lbl_MdTcpFc01Address.Location
        Lbl_MdTcpFc03AddressHex.Location = Lbl_MdTcpFc01AddressHex.Location
        Lbl_MdTcpFc03Qty.Location = Lbl_MdTcpFc01Qty.Location
        NmrUD_MdTcpFc03ID.Location = NmrUD_MdTcpFc01ID.Location
        NmrUD_MdTcpFc03Station.Location = NmrUD_MdTcpFc01Station.Location
        Txt_MdTcpFc03Function.Location = Txt_MdTcpFc01Function.Location
        NmrUD_MdTcpFc03Address.Location = NmrUD_MdTcpFc01Address.Location
        NmrUD_MdTcpFc03AddressHex.Location = NmrUD_MdTcpFc01AddressHex.Location
        NmrUD_MdTcpFc03Qty.Location = NmrUD_MdTcpFc01Qty.Location
        Btn_MdTcpFc03Read.Location = Btn_MdTcpFc01Read.Location
        Lbl_MdTcpFc03RecordTimes.Location = Lbl_MdTcpFc01RecordTimes.Location
        Lbl_MdTcpFc03SamplingSec.Location = Lbl_MdTcpFc01SamplingSec.Location
        NmrUD_MdTcpFc03RecordTimes.Location = NmrUD_MdTcpFc01RecordTimes.Location
        NmrUD_MdTcpFc03SamplingSec.Location = NmrUD_MdTcpFc01SamplingSec.Location
        CkBox_MdTcpFc03Active.Location = CkBox_MdTcpFc01Active.Location
        CkBox_MdTcpFc03Log.Location = CkBox_MdTcpFc01Log.Location
        Dgv_MdTcpFc03.Location = Dgv_MdTcpFc01.Location
        ' Because the source is Dgv_MdTcpFc01 itself, this line gives the same point wherever it
        ' is placed in the method.
        Dgv_MdTcpFc03_straight.Location = Dgv_MdTcpFc01.Location
        RdBtn_MdTcpFc03Up.Location = RdBtn_MdTcpFc01Up.Location
        RdBtn_MdTcpFc03Down.Location = RdBtn_MdTcpFc01Down.Location
        CkBox_MdTcpFc03AutoSaveCsv.Location = CkBox_MdTcpFc01AutoSaveCsv.Location
        Txt_MdTcpFc03SaveFileNameInput.Location = Txt_MdTcpFc01SaveFileNameInput.Location
        Txt_MdTcpFc03SaveFileNameDate.Location = Txt_MdTcpFc01SaveFileNameDate.Location
        Txt_MdTcpFc03SaveFileName.Location = Txt_MdTcpFc01SaveFileName.Location
        Btn_MdTcpFc03SaveCsv.Location = Btn_MdTcpFc01SaveCsv.Location
        Btn_MdTcpFc03ClearDgv.Location = Btn_MdTcpFc01ClearDgv.Location
        Txt_MdTcpFc03SendMSg.Location = Txt_MdTcpFc01SendMSg.Location
        Txt_MdTcpFc03ReceiveMsg.Location = Txt_MdTcpFc01ReceiveMsg.Location

        ''-- FC04
        GpBox_MdTcpFc04.Location = GpBox_MdTcpFc01.Location
        ' FC04 uses the same 32 assignments as FC02 and FC03, in the same order, so the three
        ' blocks can be compared line by line to find a control missing from one tab.
        Lbl_MdTcpFc04ID.Location = Lbl_MdTcpFc01ID.Location
        Lbl_MdTcpFc04Station.Location = Lbl_MdTcpFc01Station.Location
        Lbl_MdTcpFc04Function.Location = Lbl_MdTcpFc01Function.Location
        Lbl_MdTcpFc04Address.Location = Lbl_MdTcpFc01Address.Location
        Lbl_MdTcpFc04AddressHex.Location = Lbl_MdTcpFc01AddressHex.Location
        Lbl_MdTcpFc04Qty.Location = Lbl_MdTcpFc01Qty.Location
        NmrUD_MdTcpFc04ID.Location = NmrUD_MdTcpFc01ID.Location
        NmrUD_MdTcpFc04Station.Location = NmrUD_MdTcpFc01Station.Location
        Txt_MdTcpFc04Function.Location = Txt_MdTcpFc01Function.Location
        NmrUD_MdTcpFc04Address.Location = NmrUD_MdTcpFc01Address.Location
        NmrUD_MdTcpFc04AddressHex.Location = NmrUD_MdTcpFc01AddressHex.Location
        NmrUD_MdTcpFc04Qty.Location = NmrUD_MdTcpFc01Qty.Location
        Btn_MdTcpFc04Read.Location = Btn_MdTcpFc01Read.Location
        Lbl_MdTcpFc04RecordTimes.Location = Lbl_MdTcpFc01RecordTimes.Location
        Lbl_MdTcpFc04SamplingSec.Location = Lbl_MdTcpFc01SamplingSec.Location
        NmrUD_MdTcpFc04RecordTimes.Location = NmrUD_MdTcpFc01RecordTimes.Location
        NmrUD_MdTcpFc04SamplingSec.Location = NmrUD_MdTcpFc01SamplingSec.Location
        CkBox_MdTcpFc04Active.Location = CkBox_MdTcpFc01Active.Location
        CkBox_MdTcpFc04Log.Location = CkBox_MdTcpFc01Log.Location
        Dgv_MdTcpFc04.Location = Dgv_MdTcpFc01.Location
        ' After this line the regular and straight grids of FC01 to FC04 all share one position,
        ' each pair on its own tab.
        Dgv_MdTcpFc04_straight.Location = Dgv_MdTcpFc01.Location
        RdBtn_MdTcpFc04Up.Location = RdBtn_MdTcpFc01Up.Location
        RdBtn_MdTcpFc04Down.Location = RdBtn_MdTcpFc01Down.Location
        CkBox_MdTcpFc04AutoSaveCsv.Location = CkBox_MdTcpFc01AutoSaveCsv.Location
        Txt_MdTcpFc04SaveFileNameInput.Location = Txt_MdTcpFc01SaveFileNameInput.Location
        Txt_MdTcpFc04SaveFileNameDate.Location = Txt_MdTcpFc01SaveFileNameDate.Location
        Txt_MdTcpFc04SaveFileName.Location = Txt_MdTcpFc01SaveFileName.Location
        Btn_MdTcpFc04SaveCsv.Location = Btn_MdTcpFc01SaveCsv.Location
        Btn_MdTcpFc04ClearDgv.Location = Btn_MdTcpFc01ClearDgv.Location
        Txt_MdTcpFc04SendMSg.Location = Txt_MdTcpFc01SendMSg.Location
        Txt_MdTcpFc04ReceiveMsg.Location = Txt_MdTcpFc01ReceiveMsg.Location

        ''-- FC05
        GpBox_MdTcpFc05.Location = GpBox_MdTcpFc01.Location
        ' FC05 and FC06 copy only the ID, station, function and address fields. No quantity, read
        ' button, recording controls or grid are moved for them, so any such controls on those
        ' tabs keep their designer positions.
        Lbl_MdTcpFc05ID.Location = Lbl_MdTcpFc01ID.Location
        ' FC05's labels take FC01's positions here, but their sizes are set further down in one
        ' run with the other tabs' labels, so until then they keep their designer sizes.
        Lbl_MdTcpFc05Station.Location = Lbl_MdTcpFc01Station.Location
        Lbl_MdTcpFc05Function.Location = Lbl_MdTcpFc01Function.Location
        Lbl_MdTcpFc05Address.Location = Lbl_MdTcpFc01Address.Location
        Lbl_MdTcpFc05AddressHex.Location = Lbl_MdTcpFc01AddressHex.Location
        ' The ID and station inputs move with their labels, so on FC05 the space between each
        ' caption and its input matches FC01's.
        NmrUD_MdTcpFc05ID.Location = NmrUD_MdTcpFc01ID.Location
        NmrUD_MdTcpFc05Station.Location = NmrUD_MdTcpFc01Station.Location
        Txt_MdTcpFc05Function.Location = Txt_MdTcpFc01Function.Location
        NmrUD_MdTcpFc05Address.Location = NmrUD_MdTcpFc01Address.Location
        ' With the group box, FC05 gets 11 assignments, against 32 for each of FC02 to FC04.
        NmrUD_MdTcpFc05AddressHex.Location = NmrUD_MdTcpFc01AddressHex.Location

        ''-- FC06
        GpBox_MdTcpFc06.Location = GpBox_MdTcpFc01.Location
        ' FC06 copies the same ten controls after its group box as FC05, in the same order, so the
        ' two blocks can be compared line by line.
        Lbl_MdTcpFc06ID.Location = Lbl_MdTcpFc01ID.Location
        Lbl_MdTcpFc06Station.Location = Lbl_MdTcpFc01Station.Location
        Lbl_MdTcpFc06Function.Location = Lbl_MdTcpFc01Function.Location
        Lbl_MdTcpFc06Address.Location = Lbl_MdTcpFc01Address.Location
        Lbl_MdTcpFc06AddressHex.Location = Lbl_MdTcpFc01AddressHex.Location
        NmrUD_MdTcpFc06ID.Location = NmrUD_MdTcpFc01ID.Location
        NmrUD_MdTcpFc06Station.Location = NmrUD_MdTcpFc01Station.Location
        Txt_MdTcpFc06Function.Location = Txt_MdTcpFc01Function.Location
        NmrUD_MdTcpFc06Address.Location = NmrUD_MdTcpFc01Address.Location
        NmrUD_MdTcpFc06AddressHex.Location = NmrUD_MdTcpFc01AddressHex.Location

        ''-- FC15
        GpBox_MdTcpFc15.Location = GpBox_MdTcpFc01.Location
        ' FC15 takes all six identification and addressing captions from FC01, quantity included,
        ' which FC05 and FC06 do not get.
        Lbl_MdTcpFc15ID.Location = Lbl_MdTcpFc01ID.Location
        Lbl_MdTcpFc15Station.Location = Lbl_MdTcpFc01Station.Location
        Lbl_MdTcpFc15Function.Location = Lbl_MdTcpFc01Function.Location
        Lbl_MdTcpFc15Address.Location = Lbl_MdTcpFc01Address.Location
        Lbl_MdTcpFc15AddressHex.Location = Lbl_MdTcpFc01AddressHex.Location
        Lbl_MdTcpFc15Qty.Location = Lbl_MdTcpFc01Qty.Location
        NmrUD_MdTcpFc15ID.Location = NmrUD_MdTcpFc01ID.Location
        NmrUD_MdTcpFc15Station.Location = NmrUD_MdTcpFc01Station.Location
        Txt_MdTcpFc15Function.Location = Txt_MdTcpFc01Function.Location
        NmrUD_MdTcpFc15Address.Location = NmrUD_MdTcpFc01Address.Location
        NmrUD_MdTcpFc15AddressHex.Location = NmrUD_MdTcpFc01AddressHex.Location
        ' Only the position of the quantity input changes; its designer minimum, maximum and value
        ' are not touched here.
        NmrUD_MdTcpFc15Qty.Location = NmrUD_MdTcpFc01Qty.Location
        ' The write button takes the spot of FC01's read button. FC15 moves no record times,
        ' sampling, active, log, up/down or auto-save controls, so the layout of those FC01 spots
        ' is left empty on this tab.
        Btn_MdTcpFc15Write.Location = Btn_MdTcpFc01Read.Location
        ' FC15 has a single grid line; neither FC15 nor FC16 has a straight grid moved in this
        ' method.
        Dgv_MdTcpFc15.Location = Dgv_MdTcpFc01.Location
        ' The file-name boxes follow the grid to FC01's spots, so they keep the same offset from
        ' Dgv_MdTcpFc15 that FC01's boxes have from Dgv_MdTcpFc01.
        Txt_MdTcpFc15SaveFileNameInput.Location = Txt_MdTcpFc01SaveFileNameInput.Location
        Txt_MdTcpFc15SaveFileNameDate.Location = Txt_MdTcpFc01SaveFileNameDate.Location
        Txt_MdTcpFc15SaveFileName.Location = Txt_MdTcpFc01SaveFileName.Location
        Btn_MdTcpFc15SaveCsv.Location = Btn_MdTcpFc01SaveCsv.Location
        Btn_MdTcpFc15ClearDgv.Location = Btn_MdTcpFc01ClearDgv.Location
        ' The source is spelled SendMSg and the target SendMsg; Visual Basic names are
        ' case-insensitive, so the casing need not match, and a search for either name should
        ' ignore case to find every use.
        Txt_MdTcpFc15SendMsg.Location = Txt_MdTcpFc01SendMSg.Location
        Txt_MdTcpFc15ReceiveMsg.Location = Txt_MdTcpFc01ReceiveMsg.Location

        ''-- FC16
        GpBox_MdTcpFc16.Location = GpBox_MdTcpFc01.Location
        ' FC16's first part has the same shape as FC15's: the group box, then six captions and six
        ' inputs, quantity included.
        Lbl_MdTcpFc16ID.Location = Lbl_MdTcpFc01ID.Location
        Lbl_MdTcpFc16Station.Location = Lbl_MdTcpFc01Station.Location
        Lbl_MdTcpFc16Function.Location = Lbl_MdTcpFc01Function.Location
        Lbl_MdTcpFc16Address.Location = Lbl_MdTcpFc01Address.Location
        Lbl_MdTcpFc16AddressHex.Location = Lbl_MdTcpFc01AddressHex.Location
        Lbl_MdTcpFc16Qty.Location = Lbl_MdTcpFc01Qty.Location
        NmrUD_MdTcpFc16ID.Location = NmrUD_MdTcpFc01ID.Location
        NmrUD_MdTcpFc16Station.Location = NmrUD_MdTcpFc01Station.Location
        Txt_MdTcpFc16Function.Location = Txt_MdTcpFc01Function.Location
        NmrUD_MdTcpFc16Address.Location = NmrUD_MdTcpFc01Address.Location
        NmrUD_MdTcpFc16AddressHex.Location = NmrUD_MdTcpFc01AddressHex.Location
        NmrUD_MdTcpFc16Qty.Location = NmrUD_MdTcpFc01Qty.Location
        ' Same as FC15: the write button sits where FC01's read button is, and only the grid, save
        ' and message controls follow.
        Btn_MdTcpFc16Write.Location = Btn_MdTcpFc01Read.Location
        ' The FC16 grid takes the same point as the FC15 grid, each on its own tab.
        Dgv_MdTcpFc16.Location = Dgv_MdTcpFc01.Location
        Txt_MdTcpFc16SaveFileNameInput.Location = Txt_MdTcpFc01SaveFileNameInput.Location
        Txt_MdTcpFc16SaveFileNameDate.Location = Txt_MdTcpFc01SaveFileNameDate.Location
        Txt_MdTcpFc16SaveFileName.Location = Txt_MdTcpFc01SaveFileName.Location
        Btn_MdTcpFc16SaveCsv.Location = Btn_MdTcpFc01SaveCsv.Location
        Btn_MdTcpFc16ClearDgv.Location = Btn_MdTcpFc01ClearDgv.Location
        ' The case difference between SendMsg and SendMSg is the same as on FC15.
        Txt_MdTcpFc16SendMsg.Location = Txt_MdTcpFc01SendMSg.Location
        Txt_MdTcpFc16ReceiveMsg.Location = Txt_MdTcpFc01ReceiveMsg.Location


        ' Only the labels take FC01's size; the numeric inputs, text boxes and buttons keep their
        ' own designer sizes and only move. The sizes are applied per field across all tabs so
        ' each caption column has one width.
        Lbl_MdTcpFc02ID.Size = Lbl_MdTcpFc01ID.Size
        ' Size is a structure too, so each label gets its own copy; a resize keeps Location, so
        ' each label keeps the top-left corner set above and grows or shrinks to the right and
        ' down. For example, a label at (10, 20), given a 80 by 20 size from FC01, spans x from 10
        ' to 90.
        Lbl_MdTcpFc03ID.Size = Lbl_MdTcpFc01ID.Size
        Lbl_MdTcpFc04ID.Size = Lbl_MdTcpFc01ID.Size
        Lbl_MdTcpFc05ID.Size = Lbl_MdTcpFc01ID.Size
        Lbl_MdTcpFc06ID.Size = Lbl_MdTcpFc01ID.Size
        Lbl_MdTcpFc15ID.Size = Lbl_MdTcpFc01ID.Size
        Lbl_MdTcpFc16ID.Size = Lbl_MdTcpFc01ID.Size

        ' Station captions follow the same pattern: seven tabs and one FC01 source, so all eight
        ' station captions share one size.
        Lbl_MdTcpFc02Station.Size = Lbl_MdTcpFc01Station.Size
        Lbl_MdTcpFc03Station.Size = Lbl_MdTcpFc01Station.Size
        Lbl_MdTcpFc04Station.Size = Lbl_MdTcpFc01Station.Size
        Lbl_MdTcpFc05Station.Size = Lbl_MdTcpFc01Station.Size
        Lbl_MdTcpFc06Station.Size = Lbl_MdTcpFc01Station.Size
        Lbl_MdTcpFc15Station.Size = Lbl_MdTcpFc01Station.Size
        Lbl_MdTcpFc16Station.Size = Lbl_MdTcpFc01Station.Size

        ' The function captions share one size the same way; the function text boxes beside them
        ' are not resized, so they keep their designer widths.
        Lbl_MdTcpFc02Function.Size = Lbl_MdTcpFc01Function.Size
        Lbl_MdTcpFc03Function.Size = Lbl_MdTcpFc01Function.Size
        Lbl_MdTcpFc04Function.Size = Lbl_MdTcpFc01Function.Size
        Lbl_MdTcpFc05Function.Size = Lbl_MdTcpFc01Function.Size
        Lbl_MdTcpFc06Function.Size = Lbl_MdTcpFc01Function.Size
        Lbl_MdTcpFc15Function.Size = Lbl_MdTcpFc01Function.Size
        Lbl_MdTcpFc16Function.Size = Lbl_MdTcpFc01Function.Size

        ' Decimal address captions get their own run, because FC01 has separate labels for the
        ' decimal and hex address fields.
        Lbl_MdTcpFc02Address.Size = Lbl_MdTcpFc01Address.Size
        Lbl_MdTcpFc03Address.Size = Lbl_MdTcpFc01Address.Size
        Lbl_MdTcpFc04Address.Size = Lbl_MdTcpFc01Address.Size
        Lbl_MdTcpFc05Address.Size = Lbl_MdTcpFc01Address.Size
        Lbl_MdTcpFc06Address.Size = Lbl_MdTcpFc01Address.Size
        Lbl_MdTcpFc15Address.Size = Lbl_MdTcpFc01Address.Size
        Lbl_MdTcpFc16Address.Size = Lbl_MdTcpFc01Address.Size

        ' The hex address captions are sized on all seven tabs, FC05 and FC06 included.
        Lbl_MdTcpFc02AddressHex.Size = Lbl_MdTcpFc01AddressHex.Size
        Lbl_MdTcpFc03AddressHex.Size = Lbl_MdTcpFc01AddressHex.Size
        Lbl_MdTcpFc04AddressHex.Size = Lbl_MdTcpFc01AddressHex.Size
        Lbl_MdTcpFc05AddressHex.Size = Lbl_MdTcpFc01AddressHex.Size
        Lbl_MdTcpFc06AddressHex.Size = Lbl_MdTcpFc01AddressHex.Size
        Lbl_MdTcpFc15AddressHex.Size = Lbl_MdTcpFc01AddressHex.Size
        Lbl_MdTcpFc16AddressHex.Size = Lbl_MdTcpFc01AddressHex.Size

        ' FC05 and FC06 are left out because no quantity label of theirs is handled in this
        ' method.
        Lbl_MdTcpFc02Qty.Size = Lbl_MdTcpFc01Qty.Size
        ' Five tabs get FC01's quantity caption size: FC02, FC03, FC04, FC15 and FC16.
        Lbl_MdTcpFc03Qty.Size = Lbl_MdTcpFc01Qty.Size
        Lbl_MdTcpFc04Qty.Size = Lbl_MdTcpFc01Qty.Size
        Lbl_MdTcpFc15Qty.Size = Lbl_MdTcpFc01Qty.Size
        Lbl_MdTcpFc16Qty.Size = Lbl_MdTcpFc01Qty.Size

        ' This line reads and writes no array, so it has no effect on filling Btn below; the coil
        ' buttons are gathered whether or not their page is shown.
        TabPage_Coil_001_064.Visible = False

        ' Btn is indexed by coil number from 1 to 384, which matches the six coil tab pages of 64
        ' each (6 × 64 = 384). So Btn(65) is Button65, the first coil on the 065_128 page.
        ' Renaming or renumbering a ButtonN in the designer breaks this one-to-one mapping.
        Btn(1) = Button1 'Btn(0) is used by none of TCP FC05 FC15
        ' Each entry stores the same object the designer field holds, so a property set through
        ' Btn(2) is seen on Button2, and the reverse.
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
        ' Btn(64) ends the first group of 64: (64 - 1) \ 64 + 1 = 1 and (64 - 1) Mod 64 + 1 = 64,
        ' so the break between groups falls between 64 and 65.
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
        ' In the 64-wide grouping used by the coil page names, coil n is in group (n - 1) \ 64 + 1
        ' at place (n - 1) Mod 64 + 1; for n = 129 that gives group 3, place 1, the start of the
        ' 129_192 range.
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
        ' Btn(193) starts the 193_256 range. For n = 200, (200 - 1) \ 64 + 1 = 4 and (200 - 1) Mod
        ' 64 + 1 = 8, so coil 200 is the eighth entry of that fourth group.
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
        ' Btn(257) starts the fifth group, 257_320: (257 - 1) \ 64 + 1 = 5 and (257 - 1) Mod 64 +
        ' 1 = 1.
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
        ' Btn(321) starts the sixth and last group, 321_384: (321 - 1) \ 64 + 1 = 6.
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
        ' This is the highest index written: (384 - 1) \ 64 + 1 = 6 and (384 - 1) Mod 64 + 1 = 64.
        ' Each index from 1 to 384 is written exactly once, with no gaps, so after this line every
        ' slot in that range holds the value of its ButtonN field.
        Btn(384) = Button384

    End Sub


End Class
