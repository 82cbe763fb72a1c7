Partial Public Class Form_07_FX3UENETADP
    Inherits System.Windows.Forms.Form

    'Declaration

    ''' <summary>
    ''' If none of the three model buttons is checked, every limit keeps its previous value.
    ''' </summary>
    Private Sub Maximum_check_function()

        'Check the RadioButton base on what PLC is selected 
        If RdBtn_FX3S.Checked Then

            D_maximum = 2999
            R_maximum = 32767
            TN_maximum = 137
            TS_maximum = 137
            CN_maximum = 31
            CS_maximum = 31
            X_maximum = 1
            Y_maximum = 1
            M_maximum = 1535

            Write_D_maximum = 2999
            Write_R_maximum = 10
            Write_M_maximum = 1535

        ElseIf RdBtn_FX3G.Checked Then
            D_maximum = 7999
            R_maximum = 23999
            TN_maximum = 319
            TS_maximum = 319
            CN_maximum = 199
            CS_maximum = 199
            X_maximum = 8
            Y_maximum = 8
            M_maximum = 7679

            Write_D_maximum = 7999
            Write_R_maximum = 23999
            Write_M_maximum = 7679

        ElseIf RdBtn_FX3U.Checked Then

            D_maximum = 7999
            R_maximum = 32767
            TN_maximum = 511
            TS_maximum = 511
            CN_maximum = 199
            CS_maximum = 199
            X_maximum = 16
            Y_maximum = 16
            M_maximum = 7679

            Write_D_maximum = 7999
            Write_R_maximum = 32767
            Write_M_maximum = 7679

        End If

        ' The upper limit for the start address is the area's last address minus 63, so 64
        ' consecutive addresses from there still fit. For FX3U, 7999 - 64 + 1 = 7936 covers D7936
        ' to D7999.
        NumUD_Address_D.Maximum = D_maximum - 64 + 1
        NumUD_Address_R.Maximum = R_maximum - 64 + 1
        NumUD_Address_TN.Maximum = TN_maximum - 64 + 1
        NumUD_Address_TS.Maximum = TS_maximum - 64 + 1
        ' Counters use a 32-address block. For FX3S, 31 - 32 + 1 gives 0, and the zeroing below
        ' also pins the minimum and value.
        NumUD_Address_CN.Maximum = CN_maximum - 32 + 1
        NumUD_Address_CS.Maximum = CS_maximum - 32 + 1

        ' X and Y limits are used as they stand, with no block length subtracted.
        NumUD_Address_X.Maximum = X_maximum
        NumUD_Address_Y.Maximum = Y_maximum
        ' A block of 512 addresses from the start ends at M_maximum. For FX3U, 7168 + 511 = 7679,
        ' and for FX3S 1535 - 511 = 1024.
        NumUD_Address_M.Maximum = M_maximum - 511   'because M_maximum = 7679, so actual M_maximum should be (7679 - 511) 

        NumUD_Address_Write_D.Maximum = Write_D_maximum
        NumUD_Address_Write_R.Maximum = Write_R_maximum
        NumUD_Address_Write_M.Maximum = Write_M_maximum

        'CN and CS counter not available in FX3S
        If RdBtn_FX3S.Checked Then
            ' Maximum is set before Value so the control clamps any higher value already entered.
            ' Value is then forced to 0.
            NumUD_Address_CN.Maximum = 0
            NumUD_Address_CN.Minimum = 0
            NumUD_Address_CN.Value = 0
            NumUD_Address_CS.Maximum = 0
            NumUD_Address_CS.Minimum = 0
            NumUD_Address_CS.Value = 0
        End If


    End Sub


    ''' <summary>
    ''' CheckedChanged fires on both buttons when the choice switches. Only the handler of the newly
    ''' checked button changes visibility, so exactly one value input stays shown.
    ''' </summary>
    Private Sub RdBtn_write_R_2word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_R_2word.CheckedChanged
        If RdBtn_write_R_2word.Checked Then
            NumUD_value_R_2word.Visible = True
            NumUD_value_R_1word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_write_R_1word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_R_1word.CheckedChanged
        If RdBtn_write_R_1word.Checked Then
            NumUD_value_R_1word.Visible = True
            NumUD_value_R_2word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_write_D_2word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_D_2word.CheckedChanged
        If RdBtn_write_D_2word.Checked Then
            NumUD_value_D_2word.Visible = True
            NumUD_value_D_1word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_write_D_1word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_D_1word.CheckedChanged
        If RdBtn_write_D_1word.Checked Then
            NumUD_value_D_1word.Visible = True
            NumUD_value_D_2word.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This event runs only when the tab control is owner-drawn.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        ' Get the Tab object and rectangle.
        Dim tab_pg As TabPage = TabControl1.TabPages(e.Index)
        Dim tab_rect As Rectangle = TabControl1.GetTabRect(e.Index)

        ' Set up the brushes.
        Dim background_brush As New SolidBrush(Color.LightGray)
        Dim text_brush As New SolidBrush(Color.Black)

        ' See if the tab is selected.
        Dim tab_is_selected As Boolean =
            ((e.State And DrawItemState.Selected) <> 0)

        ' Set up the text format.
        Dim string_format As New StringFormat
        string_format.Alignment = StringAlignment.Center
        string_format.LineAlignment = StringAlignment.Center

        ' Modify the rectangle for the selected tab.
        If tab_is_selected Then
            background_brush.Color = Color.Yellow
            text_brush.Color = Color.Black
            ' The selected tab grows by 2 pixels on each side so it stands out from the others.
            tab_rect.Inflate(2, 2)
        End If

        ' Rotate the rectangle for this orientation.
        If TabControl1.Alignment = TabAlignment.Left _
        Or TabControl1.Alignment = TabAlignment.Right Then
            Dim angle As Single = 90
            ' A right-aligned strip reads top to bottom at 90 degrees. A left-aligned strip reads
            ' bottom to top at 270 degrees.
            If TabControl1.Alignment = TabAlignment.Left Then _
                angle = 270
            Dim pt As New PointF(tab_rect.Left + tab_rect.Width \ 2,
                tab_rect.Top + tab_rect.Height \ 2)
            ' The origin moves to the tab's centre, so the rotation turns the tab about its own
            ' middle. The transform is reset after drawing so the next tab starts unrotated.
            e.Graphics.TranslateTransform(pt.X, pt.Y)
            e.Graphics.RotateTransform(angle)
            ' Width and height swap after rotation, and the rectangle is centred on the new
            ' origin.
            tab_rect = New Rectangle(-tab_rect.Height \ 2,
                -tab_rect.Width \ 2, tab_rect.Height,
                tab_rect.Width)
        End If

        ' Draw the tab.
        e.Graphics.FillRectangle(background_brush, tab_rect)
        e.Graphics.DrawString(tab_pg.Text, e.Font, text_brush,
            tab_rect, string_format)

        ' Reset any Graphics rotation
        e.Graphics.ResetTransform()

        ' Dispose of the brushes.
        background_brush.Dispose()
        text_brush.Dispose()
    End Sub

End Class
