<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_GoogleMap01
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
        Me.Txt_Place = New System.Windows.Forms.TextBox()
        Me.Btn_Map = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'Txt_Place
        '
        Me.Txt_Place.Location = New System.Drawing.Point(12, 12)
        Me.Txt_Place.Name = "Txt_Place"
        Me.Txt_Place.Size = New System.Drawing.Size(500, 22)
        Me.Txt_Place.TabIndex = 0
        Me.Txt_Place.Text = "台北101"
        '
        'Btn_Map
        '
        Me.Btn_Map.Location = New System.Drawing.Point(520, 10)
        Me.Btn_Map.Name = "Btn_Map"
        Me.Btn_Map.Size = New System.Drawing.Size(80, 27)
        Me.Btn_Map.TabIndex = 1
        Me.Btn_Map.Text = "Map"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 44)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(760, 500)
        Me.WebBrowser1.TabIndex = 2
        '
        'Form_GoogleMap01
        '
        Me.AcceptButton = Me.Btn_Map
        Me.ClientSize = New System.Drawing.Size(784, 556)
        Me.Controls.Add(Me.Txt_Place)
        Me.Controls.Add(Me.Btn_Map)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Name = "Form_GoogleMap01"
        Me.Text = "Google Map"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txt_Place As TextBox
    Friend WithEvents Btn_Map As Button
    Friend WithEvents WebBrowser1 As WebBrowser
End Class
