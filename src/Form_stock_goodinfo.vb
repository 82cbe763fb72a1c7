Public Class Form_stock_goodinfo

    Private Sub Form_stock_goodinfo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    ''' <summary>
    ''' Downloads the stock's page (site address + stock number) into TextBox1, as Form_99's
    ''' GetStockPrice does for its page.
    ''' </summary>
    Private Sub btnFetchData_Click(sender As Object, e As EventArgs) Handles btnFetchData.Click
        Try
            Dim client As New System.Net.WebClient()
            client.Encoding = System.Text.Encoding.UTF8
            client.Headers.Add("User-Agent", "Mozilla/5.0")
            TextBox1.Text = client.DownloadString(Txt_Url.Text & Txt_StockID.Text)
        Catch ex As Exception
            TextBox1.Text = "無法取得股價資訊"
        End Try
    End Sub
End Class
