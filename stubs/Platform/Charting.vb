' Stand-in for System.Windows.Forms.DataVisualization.Charting, which Mono does not implement (BeginInit and
' ChartAreas.Add throw): only the types and members Form_Chart01 and Form_String use. The chart draws its
' series plainly: columns side by side or lines over the point index, a Y scale from 0 and a legend.
Namespace Global.System.Windows.Forms.DataVisualization.Charting
    Public Enum SeriesChartType
        Line = 3
        Column = 10
    End Enum

    Public Enum ChartValueType
        Auto = 0
        DateTime = 8
    End Enum

    Public Enum ChartColorPalette
        None = 0
        Excel = 3
    End Enum

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)
        Private ReadOnly Owner As Series
        Friend Sub New(owner As Series)
            Me.Owner = owner
        End Sub
        ''' <summary>A text X becomes the point's axis label; points stand at their index.</summary>
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            ' Only a text X is kept, as the axis label, and every point stands at its index; the
            ' library keeps a numeric or date X as the point's X value.
            Add(New DataPoint With {.AxisLabel = If(TypeOf xValue Is String, CStr(xValue), ""), .YValue = Convert.ToDouble(yValue)})
            Return Count - 1
        End Function
        Public Function AddY(yValue As Object) As Integer
            Return AddXY(Nothing, yValue)
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If Owner.Chart IsNot Nothing Then Owner.Chart.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property XValueType As ChartValueType
        Public Property IsXValueIndexed As Boolean
        Public ReadOnly Property Points As DataPointCollection
        Friend Chart As Chart
        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ObjectModel.Collection(Of Series)
        Private ReadOnly Owner As Chart
        Friend Sub New(owner As Chart)
            Me.Owner = owner
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                ' An unknown name throws InvalidOperationException from First here, while the
                ' library's named collection throws ArgumentException.
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Chart = Owner
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize
        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        ''' <summary>
        ''' Palette is stored but drawing never reads it. A series without its own color takes the
        ''' next of the six fixed colors in SeriesColor, while in the library the palette chooses
        ''' those colors.
        ''' </summary>
        Public Property Palette As ChartColorPalette
        Private Shared ReadOnly Colors As Color() = {Color.SteelBlue, Color.DarkOrange, Color.Firebrick, Color.SeaGreen, Color.MediumPurple, Color.Goldenrod}

        Public Sub New()
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub
        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
            ResumeLayout()
            Invalidate()
        End Sub

        Private Function SeriesColor(i As Integer) As Color
            Return If(Series(i).Color.IsEmpty, Colors(i Mod Colors.Length), Series(i).Color)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics, legendWidth = If(Legends.Count > 0, 90, 0)
            Dim area As New Rectangle(40, 10, Math.Max(1, Width - 50 - legendWidth), Math.Max(1, Height - 35))
            Dim count = Math.Max(1, Series.Select(Function(s) s.Points.Count).DefaultIfEmpty(0).Max())
            Dim top = Math.Max(1.0, Series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValue).DefaultIfEmpty(0).Max())
            Dim slot = area.Width / count, columns = Series.Where(Function(s) s.ChartType = SeriesChartType.Column).ToList()
            g.DrawLine(Pens.Black, area.Left, area.Top, area.Left, area.Bottom)
            g.DrawLine(Pens.Black, area.Left, area.Bottom, area.Right, area.Bottom)
            For k = 0 To 4
                Dim y = CSng(area.Bottom - area.Height * k / 4)
                g.DrawString((top * k / 4).ToString("0.##"), Font, Brushes.Black, 0, y - 6)
            Next
            For i = 0 To count - 1
                Dim label = Series.Select(Function(s) If(i < s.Points.Count, s.Points(i).AxisLabel, "")).FirstOrDefault(Function(t) t <> "")
                g.DrawString(If(label, CStr(i + 1)), Font, Brushes.Black, CSng(area.Left + slot * i), area.Bottom + 3)
            Next
            For i = 0 To Series.Count - 1
                Dim s = Series(i), pts = s.Points.Select(Function(p, n) New PointF(CSng(area.Left + slot * (n + 0.5)), CSng(area.Bottom - area.Height * p.YValue / top))).ToArray()
                If s.ChartType = SeriesChartType.Column Then
                    Dim w = CSng(slot * 0.8 / columns.Count), offset = CSng(-slot * 0.4 + w * columns.IndexOf(s))
                    Using b As New SolidBrush(SeriesColor(i))
                        For Each p In pts
                            g.FillRectangle(b, p.X + offset, p.Y, w, area.Bottom - p.Y)
                        Next
                    End Using
                ElseIf pts.Length > 1 Then
                    Using pen As New Pen(SeriesColor(i), s.BorderWidth)
                        g.DrawLines(pen, pts)
                    End Using
                End If
                If legendWidth > 0 Then
                    Using b As New SolidBrush(SeriesColor(i))
                        g.FillRectangle(b, area.Right + 10, area.Top + 18 * i, 12, 12)
                    End Using
                    g.DrawString(s.Name, Font, Brushes.Black, area.Right + 26, area.Top + 18 * i)
                End If
            Next
        End Sub
    End Class
End Namespace
