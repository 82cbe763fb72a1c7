Public Class Form_GoogleMap01

    Private Sub Form_GoogleMap01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    ''' <summary>
    ''' Shows the map of the place or address typed in Txt_Place.
    ''' </summary>
    Private Sub Btn_Map_Click(sender As Object, e As EventArgs) Handles Btn_Map.Click
        WebBrowser1.Navigate("https://www.google.com/maps?q=" & Uri.EscapeDataString(Txt_Place.Text))
    End Sub
End Class
