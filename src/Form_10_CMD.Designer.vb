<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_10_CMD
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_CMD_send = New System.Windows.Forms.TextBox()
        Me.Btn_only_CMD = New System.Windows.Forms.Button()
        Me.Txt_CMD_receive = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Key in :"
        '
        'Txt_CMD_send
        '
        Me.Txt_CMD_send.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Txt_CMD_send.Location = New System.Drawing.Point(77, 6)
        Me.Txt_CMD_send.Name = "Txt_CMD_send"
        Me.Txt_CMD_send.Size = New System.Drawing.Size(527, 26)
        Me.Txt_CMD_send.TabIndex = 0
        '
        'Btn_only_CMD
        '
        Me.Btn_only_CMD.Location = New System.Drawing.Point(620, 5)
        Me.Btn_only_CMD.Name = "Btn_only_CMD"
        Me.Btn_only_CMD.Size = New System.Drawing.Size(73, 27)
        Me.Btn_only_CMD.TabIndex = 1
        Me.Btn_only_CMD.Text = "Send"
        '
        'Txt_CMD_receive
        '
        Me.Txt_CMD_receive.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.Txt_CMD_receive.Location = New System.Drawing.Point(13, 40)
        Me.Txt_CMD_receive.Multiline = True
        Me.Txt_CMD_receive.Name = "Txt_CMD_receive"
        Me.Txt_CMD_receive.ReadOnly = True
        Me.Txt_CMD_receive.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_CMD_receive.Size = New System.Drawing.Size(680, 450)
        Me.Txt_CMD_receive.TabIndex = 2
        '
        'Form_10_CMD
        '
        Me.AcceptButton = Me.Btn_only_CMD
        Me.ClientSize = New System.Drawing.Size(707, 503)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_CMD_send)
        Me.Controls.Add(Me.Btn_only_CMD)
        Me.Controls.Add(Me.Txt_CMD_receive)
        Me.Name = "Form_10_CMD"
        Me.Text = "CMD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Txt_CMD_send As TextBox
    Friend WithEvents Btn_only_CMD As Button
    Friend WithEvents Txt_CMD_receive As TextBox
End Class
