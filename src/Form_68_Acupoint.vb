<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_68_Acupoint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' If acupointId steps from this 1 up to total_acupoints, it ends at 501, the last valid index,
    ''' so slot 0 of each array is never reached.
    ''' </summary>
    Dim acupointId As Integer = 1 'for control each acupoint

    ''' <summary>
    ''' The array bounds below are literals and are not derived from this field, so changing the
    ''' count means editing each declaration as well.
    ''' </summary>
    Dim total_acupoints As Integer = 501
    ''' <summary>
    ''' VB array bounds give the last index, not the count, so each of these arrays holds 502
    ''' entries, 0 through 501, one more than total_acupoints.
    ''' </summary>
    Dim Index__(501) As String
    Dim Meridian(501) As String
    Dim Acupoint(501) As String
    Dim Alias__(501) As String
    Dim Funtion(501) As String
    Dim classical(501) As String
    Dim modern(501) As String
    Dim Wu_Changxin(501) As String

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so any setup that touches
    ''' controls must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when called from the finalizer, and other managed objects must
            ' not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Btn_Next = New System.Windows.Forms.Button()
        Me.DGV_Acupoint = New System.Windows.Forms.DataGridView()
        Me.PictureBox_Acupoint = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox_meridians = New System.Windows.Forms.PictureBox()
        Me.Timer_showAcupoint = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Btn_Export = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Lbl_Index = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.TxtSearch = New System.Windows.Forms.TextBox()
        Me.Lbl_show_Acupoint = New System.Windows.Forms.Label()
        Me.Lbl_show_meridians = New System.Windows.Forms.Label()
        Me.Lbl_show_Funtion = New System.Windows.Forms.Label()
        Me.Lbl_show_Alias = New System.Windows.Forms.Label()
        CType(Me.DGV_Acupoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Acupoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_meridians, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebBrowser1.Location = New System.Drawing.Point(33, 151)
        Me.WebBrowser1.MaximumSize = New System.Drawing.Size(700, 550)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(114, 50)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        Me.WebBrowser1.Visible = False
        '
        'Btn_Next
        '
        Me.Btn_Next.Location = New System.Drawing.Point(28, 195)
        Me.Btn_Next.Name = "Btn_Next"
        Me.Btn_Next.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Next.TabIndex = 1
        Me.Btn_Next.Text = "Next"
        Me.Btn_Next.UseVisualStyleBackColor = True
        Me.Btn_Next.Visible = False
        '
        'DGV_Acupoint
        '
        DataGridViewCellStyle18.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Acupoint.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_Acupoint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Acupoint.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DGV_Acupoint.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Acupoint.DefaultCellStyle = DataGridViewCellStyle17
        Me.DGV_Acupoint.Location = New System.Drawing.Point(4, 4)
        Me.DGV_Acupoint.Name = "DGV_Acupoint"
        Me.DGV_Acupoint.RowTemplate.Height = 26
        Me.DGV_Acupoint.Size = New System.Drawing.Size(735, 261)
        Me.DGV_Acupoint.TabIndex = 2
        '
        'PictureBox_Acupoint
        '
        Me.PictureBox_Acupoint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Acupoint.BackColor = System.Drawing.Color.Silver
        Me.PictureBox_Acupoint.Location = New System.Drawing.Point(385, 382)
        Me.PictureBox_Acupoint.Name = "PictureBox_Acupoint"
        Me.PictureBox_Acupoint.Size = New System.Drawing.Size(360, 360)
        Me.PictureBox_Acupoint.TabIndex = 3
        Me.PictureBox_Acupoint.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(69, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(112, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(25, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "___"
        Me.Label4.Visible = False
        '
        'PictureBox_meridians
        '
        Me.PictureBox_meridians.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_meridians.BackColor = System.Drawing.Color.Silver
        Me.PictureBox_meridians.Location = New System.Drawing.Point(8, 382)
        Me.PictureBox_meridians.Name = "PictureBox_meridians"
        Me.PictureBox_meridians.Size = New System.Drawing.Size(360, 360)
        Me.PictureBox_meridians.TabIndex = 8
        Me.PictureBox_meridians.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(4, 11)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(750, 294)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.Controls.Add(Me.Btn_Export)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Lbl_show_Alias)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Controls.Add(Me.Btn_Next)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(742, 268)
        Me.TabPage1.TabIndex = 0
        '
        'Btn_Export
        '
        Me.Btn_Export.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Export.Location = New System.Drawing.Point(16, 16)
        Me.Btn_Export.Name = "Btn_Export"
        Me.Btn_Export.Size = New System.Drawing.Size(85, 27)
        Me.Btn_Export.TabIndex = 24
        Me.Btn_Export.Text = "Export"
        Me.Btn_Export.UseVisualStyleBackColor = True
        Me.Btn_Export.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Lbl_Index)
        Me.TabPage2.Controls.Add(Me.DGV_Acupoint)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(742, 268)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Acupoint"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Lbl_Index
        '
        Me.Lbl_Index.AutoSize = True
        Me.Lbl_Index.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Index.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_Index.Location = New System.Drawing.Point(30, 184)
        Me.Lbl_Index.Name = "Lbl_Index"
        Me.Lbl_Index.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_Index.TabIndex = 20
        Me.Lbl_Index.Text = "Lbl"
        Me.Lbl_Index.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.Font = New System.Drawing.Font("Consolas", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(651, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(99, 29)
        Me.btnSearch.TabIndex = 18
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'TxtSearch
        '
        Me.TxtSearch.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TxtSearch.Location = New System.Drawing.Point(401, 4)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtSearch.Size = New System.Drawing.Size(246, 29)
        Me.TxtSearch.TabIndex = 19
        Me.TxtSearch.WordWrap = False
        '
        'Lbl_show_Acupoint
        '
        Me.Lbl_show_Acupoint.AutoSize = True
        Me.Lbl_show_Acupoint.BackColor = System.Drawing.Color.Black
        Me.Lbl_show_Acupoint.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_show_Acupoint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_show_Acupoint.Location = New System.Drawing.Point(387, 308)
        Me.Lbl_show_Acupoint.Name = "Lbl_show_Acupoint"
        Me.Lbl_show_Acupoint.Size = New System.Drawing.Size(130, 34)
        Me.Lbl_show_Acupoint.TabIndex = 22
        Me.Lbl_show_Acupoint.Text = "Acupoint"
        Me.Lbl_show_Acupoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_show_meridians
        '
        Me.Lbl_show_meridians.AutoSize = True
        Me.Lbl_show_meridians.BackColor = System.Drawing.Color.Black
        Me.Lbl_show_meridians.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_show_meridians.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_show_meridians.Location = New System.Drawing.Point(12, 345)
        Me.Lbl_show_meridians.Name = "Lbl_show_meridians"
        Me.Lbl_show_meridians.Size = New System.Drawing.Size(139, 34)
        Me.Lbl_show_meridians.TabIndex = 21
        Me.Lbl_show_meridians.Text = "meridians"
        Me.Lbl_show_meridians.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_show_Funtion
        '
        Me.Lbl_show_Funtion.AutoSize = True
        Me.Lbl_show_Funtion.BackColor = System.Drawing.Color.Black
        Me.Lbl_show_Funtion.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_show_Funtion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_show_Funtion.Location = New System.Drawing.Point(387, 345)
        Me.Lbl_show_Funtion.Name = "Lbl_show_Funtion"
        Me.Lbl_show_Funtion.Size = New System.Drawing.Size(111, 34)
        Me.Lbl_show_Funtion.TabIndex = 23
        Me.Lbl_show_Funtion.Text = "Funtion"
        '
        'Lbl_show_Alias
        '
        Me.Lbl_show_Alias.AutoSize = True
        Me.Lbl_show_Alias.BackColor = System.Drawing.Color.Black
        Me.Lbl_show_Alias.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_show_Alias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_show_Alias.Location = New System.Drawing.Point(177, 139)
        Me.Lbl_show_Alias.Name = "Lbl_show_Alias"
        Me.Lbl_show_Alias.Size = New System.Drawing.Size(52, 24)
        Me.Lbl_show_Alias.TabIndex = 25
        Me.Lbl_show_Alias.Text = "Alias"
        Me.Lbl_show_Alias.Visible = False
        '
        'Form_68_Acupoint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(757, 751)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Lbl_show_Funtion)
        Me.Controls.Add(Me.Lbl_show_Acupoint)
        Me.Controls.Add(Me.Lbl_show_meridians)
        Me.Controls.Add(Me.PictureBox_meridians)
        Me.Controls.Add(Me.PictureBox_Acupoint)
        Me.Name = "Form_68_Acupoint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Acupoint"
        CType(Me.DGV_Acupoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Acupoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_meridians, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields, and assigning a new control moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Btn_Next As System.Windows.Forms.Button
    Friend WithEvents DGV_Acupoint As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox_Acupoint As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ImageList1 and Timer_showAcupoint are created with the components container, so the Dispose
    ''' override releases them through components.Dispose.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_meridians As System.Windows.Forms.PictureBox
    Friend WithEvents Timer_showAcupoint As System.Windows.Forms.Timer
    ''' <summary>
    ''' TabControl1 uses OwnerDrawFixed, so tab captions appear only if a DrawItem handler paints
    ''' them.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' btnSearch and TxtSearch sit on the form itself rather than on a tab page, so they stay
    ''' visible whichever tab is selected.
    ''' </summary>
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents TxtSearch As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_show_Acupoint As System.Windows.Forms.Label
    Friend WithEvents Lbl_show_meridians As System.Windows.Forms.Label
    ''' <summary>
    ''' Lbl_Index was added to TabPage2 before DGV_Acupoint, so it lies in front of the grid when it
    ''' is made visible.
    ''' </summary>
    Friend WithEvents Lbl_Index As System.Windows.Forms.Label
    Friend WithEvents Lbl_show_Funtion As System.Windows.Forms.Label
    Friend WithEvents Btn_Export As System.Windows.Forms.Button
    Friend WithEvents Lbl_show_Alias As System.Windows.Forms.Label

End Class
