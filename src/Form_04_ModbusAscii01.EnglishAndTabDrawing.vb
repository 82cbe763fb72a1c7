' Replaces the form's control captions with fixed English text and paints the tab headers of
' TabControl1 itself. The button handler assigns literal strings to the serial-port setup controls
' and to each Modbus ASCII function-code panel (01–06, 15, 16). It does nothing else. The DrawItem
' handler runs once per tab header on each repaint and uses only per-call brushes and transforms,
' so no state carries between calls.
Imports System.IO
Imports System.IO.Ports
Imports System.Management
Imports System.Media
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only assigns Text properties, so clicking it again gives the same result, and nothing here
    ''' puts back any earlier captions.
    ''' </summary>
    Private Sub Btn_English_Click(sender As Object, e As EventArgs) Handles Btn_English.Click
        Btn_OpenAsciiCom.Text = "Open"
        Btn_CloseAsciiCom.Text = "Close"
        GroupBox_AsciicomSetup.Text = "Setup"
        Lbl_ComSelect.Text = "Com Port"
        Lbl_Baud.Text = "Baud"
        Lbl_DataBit.Text = "Data Bit"
        Lbl_ParityBit.Text = "Parity Bit"
        Lbl_StopBit.Text = "Stop Bit"
        ' The vbCrLf breaks stack the caption on three lines, which suits a narrow, tall button.
        Btn_refresh_comport.Text = "Refresh" & vbCrLf & "Com" & vbCrLf & "port"

        Lbl_MdAsciiFc01Station.Text = "Station"
        Lbl_MdAsciiFc01Function.Text = "Code"
        Lbl_MdAsciiFc01Address.Text = "Address"
        Lbl_MdAsciiFc01Qty.Text = "Qty"
        Btn_MdAsciiFc01Read.Text = "Read"
        CkBox_MdAsciiFc01Active.Text = "Continuous"
        CkBox_MdAsciiFc01Log.Text = "Record"
        Lbl_MdAsciiFc01RecordTimes.Text = "Frequency"
        Lbl_MdAsciiFc01SamplingSec.Text = "Interval Seconds"
        RdBtn_MdAsciiFc01Up.Text = "Latest Top"
        RdBtn_MdAsciiFc01Down.Text = "Latest Bottom"
        CkBox_MdAsciiFc01AutoSaveCsv.Text = "Auto save file"
        Btn_MdAsciiFc01SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc01ClearDgv.Text = "Clear Record"

        Lbl_MdAsciiFc02Station.Text = "Station"
        Lbl_MdAsciiFc02Function.Text = "Code"
        Lbl_MdAsciiFc02Address.Text = "Address"
        Lbl_MdAsciiFc02Qty.Text = "Qty"
        Btn_MdAsciiFc02Read.Text = "Read"
        CkBox_MdAsciiFc02Active.Text = "Continuous"
        CkBox_MdAsciiFc02Log.Text = "Record"
        Lbl_MdAsciiFc02RecordTimes.Text = "Frequency"
        Lbl_MdAsciiFc02SamplingSec.Text = "Interval Seconds"
        RdBtn_MdAsciiFc02Up.Text = "Latest Top"
        RdBtn_MdAsciiFc02Down.Text = "Latest Bottom"
        CkBox_MdAsciiFc02AutoSaveCsv.Text = "Auto save file"
        Btn_MdAsciiFc02SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc02ClearDgv.Text = "Clear Record"

        Lbl_MdAsciiFc03Station.Text = "Station"
        Lbl_MdAsciiFc03Function.Text = "Code"
        Lbl_MdAsciiFc03Address.Text = "Address"
        Lbl_MdAsciiFc03Qty.Text = "Qty"
        Btn_MdAsciiFc03Read.Text = "Read"
        CkBox_MdAsciiFc03Active.Text = "Continuous"
        CkBox_MdAsciiFc03Log.Text = "Record"
        Lbl_MdAsciiFc03RecordTimes.Text = "Frequency"
        Lbl_MdAsciiFc03SamplingSec.Text = "Interval Seconds"
        RdBtn_MdAsciiFc03Up.Text = "Latest Top"
        RdBtn_MdAsciiFc03Down.Text = "Latest Bottom"
        CkBox_MdAsciiFc03AutoSaveCsv.Text = "Auto save file"
        Btn_MdAsciiFc03SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc03ClearDgv.Text = "Clear Record"

        Lbl_MdAsciiFc04Station.Text = "Station"
        Lbl_MdAsciiFc04Function.Text = "Code"
        Lbl_MdAsciiFc04Address.Text = "Address"
        Lbl_MdAsciiFc04Qty.Text = "Qty"
        Btn_MdAsciiFc04Read.Text = "Read"
        CkBox_MdAsciiFc04Active.Text = "Continuous"
        CkBox_MdAsciiFc04Log.Text = "Record"
        Lbl_MdAsciiFc04RecordTimes.Text = "Frequency"
        Lbl_MdAsciiFc04SamplingSec.Text = "Interval Seconds"
        RdBtn_MdAsciiFc04Up.Text = "Latest Top"
        RdBtn_MdAsciiFc04Down.Text = "Latest Bottom"
        CkBox_MdAsciiFc04AutoSaveCsv.Text = "Auto save file"
        Btn_MdAsciiFc04SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc04ClearDgv.Text = "Clear Record"

        ' The 05 panel sets no Qty, Read or Save-to-CSV captions, unlike 01–04.
        Lbl_MdAsciiFc05Station.Text = "Station"
        Lbl_MdAsciiFc05Function.Text = "Code"
        Lbl_MdAsciiFc05Address.Text = "Address"
        CkBox_MdAsciiFc05Active.Text = "Continuous"
        CkBox_MdAsciiFc05Log.Text = "Record"
        Lbl_MdAsciiFc05RecordTimes.Text = "Frequency"
        Lbl_MdAsciiFc05SamplingSec.Text = "Interval Seconds"
        Btn_MdAsciiFc05ClearDgv.Text = "Clear Record"

        ' The 06 panel is write-only, with a single Value field and a Write button in place of the
        ' read and logging captions.
        Lbl_MdAsciiFc06Station.Text = "Station"
        Lbl_MdAsciiFc06Function.Text = "Code"
        Lbl_MdAsciiFc06Address.Text = "Address"
        Lbl_MdAsciiFc06Value.Text = "Value"
        Btn_MdAsciiFc06Write.Text = "Write"

        ' The 15 and 16 panels share one layout: Qty plus Write, with CSV save and clear buttons
        ' but no continuous-read or logging captions.
        Lbl_MdAsciiFc15Station.Text = "Station"
        Lbl_MdAsciiFc15Function.Text = "Code"
        Lbl_MdAsciiFc15Address.Text = "Address"
        Lbl_MdAsciiFc15Qty.Text = "Qty"
        Btn_MdAsciiFc15Write.Text = "Write"
        Btn_MdAsciiFc15SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc15ClearDgv.Text = "Clear Record"

        Lbl_MdAsciiFc16Station.Text = "Station"
        Lbl_MdAsciiFc16Function.Text = "Code"
        Lbl_MdAsciiFc16Address.Text = "Address"
        Lbl_MdAsciiFc16Qty.Text = "Qty"
        Btn_MdAsciiFc16Write.Text = "Write"
        Btn_MdAsciiFc16SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc16ClearDgv.Text = "Clear Record"

    End Sub

    ''' <summary>
    ''' WinForms raises DrawItem only when the TabControl's DrawMode is owner-draw. e.Index selects
    ''' both the page whose Text is drawn and the header rectangle to fill.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem

        Dim CurrentTab As TabPage = TabControl1.TabPages(e.Index)
        Dim ItemRect As Rectangle = TabControl1.GetTabRect(e.Index)
        ' Unselected headers get light gray with black text. Both brushes are changed below when
        ' the tab is selected.
        Dim FillBrush As New SolidBrush(Color.LightGray)
        Dim TextBrush As New SolidBrush(Color.Black)
        Dim sf As New StringFormat()

        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        ' State is a bit-flag set, so the Selected flag is masked out rather than compared to the
        ' whole value.
        If ((e.State And DrawItemState.Selected) = DrawItemState.Selected) Then

            FillBrush.Color = Color.Yellow
            TextBrush.Color = Color.Black
            ' Grows the rectangle 2 px on every side, for example 80×20 becomes 84×24, so the
            ' selected header fills a slightly larger area.
            ItemRect.Inflate(2, 2)

        End If

        ' Side-aligned tabs are taller than they are wide, so their text is drawn rotated to run
        ' along the header.
        If (TabControl1.Alignment = TabAlignment.Left) Or (TabControl1.Alignment = TabAlignment.Right) Then

            Dim flip As Single = 90
            ' Left tabs turn 270° so text reads bottom-to-top, and right tabs turn 90° so it reads
            ' top-to-bottom.
            If (TabControl1.Alignment = TabAlignment.Left) Then flip = 270
            ' The origin moves to the header's centre, using integer division. A rect at (0,10)
            ' sized 20×80 gives l=10 and t=50.
            Dim l As Single = ItemRect.Left + (ItemRect.Width \ 2)
            Dim t As Single = ItemRect.Top + (ItemRect.Height \ 2)
            e.Graphics.TranslateTransform(l, t)
            e.Graphics.RotateTransform(flip)
            ' Swaps width and height and centres the rectangle on the new origin. The example
            ' becomes (-40,-10) sized 80×20, which lines up with the header after rotation.
            ItemRect = New Rectangle(-(ItemRect.Height \ 2), -(ItemRect.Width \ 2), ItemRect.Height, ItemRect.Width)

        End If
        e.Graphics.FillRectangle(FillBrush, ItemRect)
        e.Graphics.DrawString(CurrentTab.Text, e.Font, TextBrush, ItemRect, sf)
        ' Clears the translate/rotate so any later drawing on this Graphics uses normal
        ' coordinates.
        e.Graphics.ResetTransform()

        ' The brushes and StringFormat are created on every paint, so they are disposed here to
        ' release their GDI+ resources.
        FillBrush.Dispose()
        TextBrush.Dispose()
        sf.Dispose()

    End Sub

End Class
