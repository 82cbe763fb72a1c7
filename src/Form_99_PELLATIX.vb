' On button click, downloads a fixed quote page into TextBox1; closing only hides the window and
' shows Form_00_index.
Imports System.Net

Public Class Form_99_PELLATIX

    ' 連接到index
    Private Sub FormPELLATIX_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' 阻止表單直接關閉，改為隱藏
        e.Cancel = True
        ' Cancelling keeps this instance alive, so TextBox1's text survives being hidden.
        Me.Hide()
        Form_00_index.Show()
    End Sub

    ' 連接 btnFetchData.Click 事件處理程序
    Private Sub btnFetchData_Click(sender As Object, e As EventArgs) Handles btnFetchData.Click
        ' 呼叫下載和爬取股價的函式
        GetStockPrice()
    End Sub

    ' 從網頁獲取股價數據
    Private Sub GetStockPrice()
        Try
            Dim url As String = "https://tw.stock.yahoo.com/quote/2330.TW"
            Using client As New WebClient()
                ' Blocks the UI until the download finishes; any exception shows a fixed message
                ' instead.
                Dim htmlSource As String = client.DownloadString(url)

                ' 將股價數據存入TextBox1
                TextBox1.Text = htmlSource
            End Using
        Catch ex As Exception
            ' 處理獲取數據時的錯誤
            TextBox1.Text = "無法取得股價資訊"
        End Try
    End Sub

End Class
