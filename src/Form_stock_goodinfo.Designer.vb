<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_stock_goodinfo
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Txt_Url = New System.Windows.Forms.TextBox()
        Me.Txt_StockID = New System.Windows.Forms.TextBox()
        Me.btnFetchData = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Txt_Url
        '
        Me.Txt_Url.Location = New System.Drawing.Point(12, 12)
        Me.Txt_Url.Name = "Txt_Url"
        Me.Txt_Url.Size = New System.Drawing.Size(420, 22)
        Me.Txt_Url.TabIndex = 0
        Me.Txt_Url.Text = "https://goodinfo.tw/tw/StockDetail.asp?STOCK_ID="
        '
        'Txt_StockID
        '
        Me.Txt_StockID.Location = New System.Drawing.Point(440, 12)
        Me.Txt_StockID.Name = "Txt_StockID"
        Me.Txt_StockID.Size = New System.Drawing.Size(80, 22)
        Me.Txt_StockID.TabIndex = 1
        Me.Txt_StockID.Text = "2330"
        '
        'btnFetchData
        '
        Me.btnFetchData.Location = New System.Drawing.Point(530, 10)
        Me.btnFetchData.Name = "btnFetchData"
        Me.btnFetchData.Size = New System.Drawing.Size(80, 27)
        Me.btnFetchData.TabIndex = 2
        Me.btnFetchData.Text = "Fetch"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 44)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(760, 500)
        Me.TextBox1.TabIndex = 3
        '
        'Form_stock_goodinfo
        '
        Me.AcceptButton = Me.btnFetchData
        Me.ClientSize = New System.Drawing.Size(784, 556)
        Me.Controls.Add(Me.Txt_Url)
        Me.Controls.Add(Me.Txt_StockID)
        Me.Controls.Add(Me.btnFetchData)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form_stock_goodinfo"
        Me.Text = "Goodinfo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txt_Url As TextBox
    Friend WithEvents Txt_StockID As TextBox
    Friend WithEvents btnFetchData As Button
    Friend WithEvents TextBox1 As TextBox
End Class
