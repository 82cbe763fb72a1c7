<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_91_XMLtest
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
        Me.Txt_XML = New System.Windows.Forms.TextBox()
        Me.Btn_Parse = New System.Windows.Forms.Button()
        Me.TreeView_XML = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'Txt_XML
        '
        Me.Txt_XML.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.Txt_XML.Location = New System.Drawing.Point(12, 12)
        Me.Txt_XML.Multiline = True
        Me.Txt_XML.Name = "Txt_XML"
        Me.Txt_XML.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_XML.Size = New System.Drawing.Size(360, 400)
        Me.Txt_XML.TabIndex = 0
        Me.Txt_XML.Text = "<plc name=""FX3U"">" & vbCrLf & "  <port>COM1</port>" & vbCrLf & "  <baud>9600</baud>" & vbCrLf & "</plc>"
        '
        'Btn_Parse
        '
        Me.Btn_Parse.Location = New System.Drawing.Point(12, 420)
        Me.Btn_Parse.Name = "Btn_Parse"
        Me.Btn_Parse.Size = New System.Drawing.Size(100, 27)
        Me.Btn_Parse.TabIndex = 1
        Me.Btn_Parse.Text = "Parse"
        '
        'TreeView_XML
        '
        Me.TreeView_XML.Location = New System.Drawing.Point(384, 12)
        Me.TreeView_XML.Name = "TreeView_XML"
        Me.TreeView_XML.Size = New System.Drawing.Size(360, 435)
        Me.TreeView_XML.TabIndex = 2
        '
        'Form_91_XMLtest
        '
        Me.ClientSize = New System.Drawing.Size(756, 459)
        Me.Controls.Add(Me.Txt_XML)
        Me.Controls.Add(Me.Btn_Parse)
        Me.Controls.Add(Me.TreeView_XML)
        Me.Name = "Form_91_XMLtest"
        Me.Text = "XML"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txt_XML As TextBox
    Friend WithEvents Btn_Parse As Button
    Friend WithEvents TreeView_XML As TreeView
End Class
