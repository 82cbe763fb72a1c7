Imports System.Reflection

''' <summary>
''' Form_68's jobs on its default instance: the table comes from appendix\Acupoint.csv, the pictures
''' from appendix\Acupoint_pic (opened under their backslash names, which the test run provides).
''' </summary>
Public Class Form_68_AcupointTests
    Private Shared Function Form() As Form_68_Acupoint
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_68_Acupoint
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage2 ' the "Acupoint" tab holds the table
        Assert.True(Ui.PumpUntil(Function() f.DGV_Acupoint.Item(2, 1).Value IsNot Nothing, 3000)) ' Timer_showAcupoint loads the table once
        Return f
    End Function

    <Fact>
    Public Sub ShowsTheTable()
        Ui.Run(Sub()
                   Dim f = Form()
                   ' Cells are addressed column first, so this is column 2 of row 1.
                   Assert.Equal("中府", f.DGV_Acupoint.Item(2, 1).Value)
                   Assert.Equal("三陰經交會穴", f.DGV_Acupoint.Item(7, 5).Value)
                   ' Column 7's header is part of the loaded layout.
                   Assert.Equal("Wu Changxin", f.DGV_Acupoint.Columns(7).HeaderText)
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectedRowShowsLabelsAndPictures()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.DGV_Acupoint.CurrentCell = f.DGV_Acupoint.Item(0, 3)
                   ' The key handler fills the labels and both pictures from the current row, here
                   ' row 3.
                   GetType(Form_68_Acupoint).GetMethod("DGV_Acupoint_KeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, New KeyEventArgs(Keys.Down)})
                   Assert.Equal("經絡:  手陽明大腸經", f.Lbl_show_meridians.Text)
                   Assert.Equal("穴名:  合谷", f.Lbl_show_Acupoint.Text)
                   Assert.Equal("功效:  疏風解表 鎮痛", f.Lbl_show_Funtion.Text)
                   Assert.Equal("別名:  虎口", f.Lbl_show_Alias.Text)
                   Assert.NotNull(f.PictureBox_meridians.Image)
                   Assert.NotNull(f.PictureBox_Acupoint.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchStopsAtTheFirstHit()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.TxtSearch.Text = "足"
                   f.btnSearch.PerformClick() ' the "continue?" box is closed, which ends the search
                   ' The first cell containing the search text is at column 1, row 4: the Point
                   ' holds the column in X and the row in Y.
                   Assert.Equal(New Drawing.Point(1, 4), f.DGV_Acupoint.CurrentCellAddress)
                   Assert.Equal("穴名:  足三里", f.Lbl_show_Acupoint.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheShippedLayout()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.TabControl1.SelectedTab = f.TabPage1
                   ' The export button is hidden by default, so it is shown before the click.
                   f.Btn_Export.Visible = True
                   f.Btn_Export.PerformClick()
                   Dim saved = IO.File.ReadAllLines(IO.Path.Combine("save", "Acupoint.csv"))
                   ' The saved file has 504 lines, and its first 7 must equal the shipped table.
                   Assert.Equal(504, saved.Length)
                   Assert.Equal(IO.File.ReadAllLines(IO.Path.Combine("appendix", "Acupoint.csv")), saved.Take(7))
               End Sub)
    End Sub

    <Fact>
    Public Sub ResizeMovesPicturesToTheRightHalf()
        Ui.Run(Sub()
                   Dim f = Form()
                   f.Size = New Drawing.Size(1200, 800)
                   ' At a width of 1200 the pictures start at half of it, 600, and the function
                   ' label moves there too.
                   Assert.Equal(600, f.PictureBox_Acupoint.Left)
                   Assert.Equal(570, f.PictureBox_Acupoint.Width)
                   Assert.Equal(370, f.PictureBox_meridians.Height)
                   Assert.Equal(600, f.Lbl_show_Funtion.Left)
               End Sub)
    End Sub
End Class
