''' <summary>Form_Chart01's button on its default instance, drawn by the stand-in chart.</summary>
Public Class Form_Chart01Tests
    <Fact>
    Public Sub ButtonAddsTheFourNamesToBothSeries()
        Ui.Run(Sub()
                   Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_Chart01
                   f.Show()
                   ' Both series are emptied first, so the assertions see exactly the points this
                   ' click adds to the default instance.
                   f.Chart1.Series("AGE").Points.Clear()
                   f.Chart1.Series("Marks").Points.Clear()
                   f.Button2.PerformClick()
                   Dim age = f.Chart1.Series("AGE").Points, marks = f.Chart1.Series("Marks").Points
                   Assert.Equal({"Mark", "John", "Juky", "Paul"}, age.Select(Function(p) p.AxisLabel))
                   ' The literal 33.0 makes the whole array Double, matching the type of YValue.
                   Assert.Equal({33.0, 50, 20, 40}, age.Select(Function(p) p.YValue))
                   Assert.Equal({90.0, 70, 40, 65}, marks.Select(Function(p) p.YValue))
                   Using bmp As New Drawing.Bitmap(f.Chart1.Width, f.Chart1.Height)
                       f.Chart1.DrawToBitmap(bmp, New Drawing.Rectangle(0, 0, bmp.Width, bmp.Height))
                       Dim green = Drawing.Color.FromArgb(0, 192, 0).ToArgb ' the AGE series' colour
                       ' Scans the pixel row 40 px above the bottom edge for the AGE colour. This
                       ' shows the series was actually drawn, not only stored.
                       Assert.Contains(green, Enumerable.Range(0, bmp.Width).Select(Function(x) bmp.GetPixel(x, bmp.Height - 40).ToArgb))
                   End Using
               End Sub)
    End Sub
End Class
