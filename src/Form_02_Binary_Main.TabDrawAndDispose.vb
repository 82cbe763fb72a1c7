Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    ''' <summary>
    ''' Runs only when DrawMode is owner-draw.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim tp As System.Windows.Forms.TabPage = TabControl1.TabPages(e.Index)
        Dim br As Rectangle = TabControl1.GetTabRect(e.Index)
        Dim tabBrush As New SolidBrush(Color.LightGray)
        Dim textBrush As New SolidBrush(Color.Black)

        Dim textFormat As New StringFormat()
        textFormat.Alignment = StringAlignment.Center
        textFormat.LineAlignment = StringAlignment.Center

        'Fill selected tab page with yellow brush and inflate the Rectangle instance
        If (e.State And DrawItemState.Selected) <> 0 Then
            tabBrush.Color = Color.Yellow
            textBrush.Color = Color.Black
            ' Grows 2 pixels on every side: a 60x20 tab at (10,2) becomes 64x24 at (8,0).
            br.Inflate(2, 2)
        End If

        'If tab alignment is set to Left or Right then rotate tab page text
        If TabControl1.Alignment = TabAlignment.Left Or
           TabControl1.Alignment = TabAlignment.Right Then

            Dim angle As Single = 90
            If (TabControl1.Alignment = TabAlignment.Left) Then
                ' Rotation is clockwise, so left-edge labels read bottom to top and right-edge
                ' labels top to bottom.
                angle = 270
            End If

            ' Integer division, taken after any inflate, so a selected tab turns about its
            ' enlarged centre.
            Dim centerPoint As New PointF(br.Left + br.Width \ 2,
                                          br.Top + br.Height \ 2)
            e.Graphics.TranslateTransform(centerPoint.X, centerPoint.Y)
            e.Graphics.RotateTransform(angle)
            ' Origin is now the tab centre with the axes turned, so the rectangle is centred on it
            ' with width and height swapped; a 20x80 tab becomes (-40,-10,80,20).
            br = New Rectangle((br.Height \ 2) * (-1), (br.Width \ 2) * (-1), br.Height, br.Width)
        End If
        'Draw tab page rectangle and tab page text
        e.Graphics.FillRectangle(tabBrush, br)
        e.Graphics.DrawString(tp.Text, e.Font, textBrush, br, textFormat)

        'Reset transform if changed above
        e.Graphics.ResetTransform()

        'Dispose the SolidBrush instance
        tabBrush.Dispose()
        textBrush.Dispose()
        textFormat.Dispose()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
