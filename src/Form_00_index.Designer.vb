<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_00_index
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Btn_MdAsciiForm01 = New System.Windows.Forms.Button()
        Me.Btn_MdTcpForm01 = New System.Windows.Forms.Button()
        Me.Btn_ComportBinary = New System.Windows.Forms.Button()
        Me.Btn_FormComPortAllmode01 = New System.Windows.Forms.Button()
        Me.Btn_MdRtuForm01 = New System.Windows.Forms.Button()
        Me.Btn_PELLATIXForm = New System.Windows.Forms.Button()
        Me.Btn_HD200MForm = New System.Windows.Forms.Button()
        Me.Btn_ZhenZhanForm = New System.Windows.Forms.Button()
        Me.Btn_MitsubishiFXForm = New System.Windows.Forms.Button()
        Me.Btn_StringForm = New System.Windows.Forms.Button()
        Me.Txt_ShowMac = New System.Windows.Forms.TextBox()
        Me.Btn_PanasonicOpiuForm = New System.Windows.Forms.Button()
        Me.Btn_PanasonicPLCForm = New System.Windows.Forms.Button()
        Me.Txt_Ver = New System.Windows.Forms.TextBox()
        Me.Btn_Net = New System.Windows.Forms.Button()
        Me.Timer_numberInc = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_Chart01 = New System.Windows.Forms.Button()
        Me.Btn_GoogleMap = New System.Windows.Forms.Button()
        Me.Btn_Violet = New System.Windows.Forms.Button()
        Me.Btn_Control = New System.Windows.Forms.Button()
        Me.Btn_pink = New System.Windows.Forms.Button()
        Me.Btn_SkyBlue = New System.Windows.Forms.Button()
        Me.Btn_LightSteelBlue = New System.Windows.Forms.Button()
        Me.Btn_MitsubishiFX3UForm = New System.Windows.Forms.Button()
        Me.Btn_XML = New System.Windows.Forms.Button()
        Me.Txt_ShowHD = New System.Windows.Forms.TextBox()
        Me.Txt_ShowMB = New System.Windows.Forms.TextBox()
        Me.Txt_ShowCpuID = New System.Windows.Forms.TextBox()
        Me.Btn_ARP = New System.Windows.Forms.Button()
        Me.Btn_FX3UENETADP = New System.Windows.Forms.Button()
        Me.Btn_Scan_fast_IP = New System.Windows.Forms.Button()
        Me.Btn_English = New System.Windows.Forms.Button()
        Me.Btn_AcuPoint = New System.Windows.Forms.Button()
        Me.Lbl_Current_IP = New System.Windows.Forms.TextBox()
        Me.BtnZero = New System.Windows.Forms.Button()
        Me.BtnDown = New System.Windows.Forms.Button()
        Me.BtnUp = New System.Windows.Forms.Button()
        Me.TxtVolume = New System.Windows.Forms.TextBox()
        Me.Timer_volume_up = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_volume_down = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_goodinfo = New System.Windows.Forms.Button()
        Me.Txt_cpu_temperature = New System.Windows.Forms.TextBox()
        Me.Btn_Green = New System.Windows.Forms.Button()
        Me.Txt_Lock = New System.Windows.Forms.TextBox()
        Me.PictureBox_PELLATIX = New System.Windows.Forms.PictureBox()
        Me.Btn_Windows_tool = New System.Windows.Forms.Button()
        Me.Btn_TCP = New System.Windows.Forms.Button()
        CType(Me.PictureBox_PELLATIX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_MdAsciiForm01
        '
        Me.Btn_MdAsciiForm01.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_MdAsciiForm01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiForm01.Location = New System.Drawing.Point(5, 80)
        Me.Btn_MdAsciiForm01.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_MdAsciiForm01.Name = "Btn_MdAsciiForm01"
        Me.Btn_MdAsciiForm01.Size = New System.Drawing.Size(220, 25)
        Me.Btn_MdAsciiForm01.TabIndex = 105
        Me.Btn_MdAsciiForm01.TabStop = False
        Me.Btn_MdAsciiForm01.Text = "4.   Modbus  Ascii"
        Me.Btn_MdAsciiForm01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_MdAsciiForm01.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpForm01
        '
        Me.Btn_MdTcpForm01.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_MdTcpForm01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpForm01.Location = New System.Drawing.Point(5, 105)
        Me.Btn_MdTcpForm01.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_MdTcpForm01.Name = "Btn_MdTcpForm01"
        Me.Btn_MdTcpForm01.Size = New System.Drawing.Size(220, 25)
        Me.Btn_MdTcpForm01.TabIndex = 104
        Me.Btn_MdTcpForm01.TabStop = False
        Me.Btn_MdTcpForm01.Text = "5.   Modbus  TCP"
        Me.Btn_MdTcpForm01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_MdTcpForm01.UseVisualStyleBackColor = False
        '
        'Btn_ComportBinary
        '
        Me.Btn_ComportBinary.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_ComportBinary.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ComportBinary.Location = New System.Drawing.Point(5, 30)
        Me.Btn_ComportBinary.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_ComportBinary.Name = "Btn_ComportBinary"
        Me.Btn_ComportBinary.Size = New System.Drawing.Size(220, 25)
        Me.Btn_ComportBinary.TabIndex = 106
        Me.Btn_ComportBinary.TabStop = False
        Me.Btn_ComportBinary.Text = "2.   ComPort    Binary"
        Me.Btn_ComportBinary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ComportBinary.UseVisualStyleBackColor = False
        '
        'Btn_FormComPortAllmode01
        '
        Me.Btn_FormComPortAllmode01.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_FormComPortAllmode01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FormComPortAllmode01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_FormComPortAllmode01.Location = New System.Drawing.Point(5, 5)
        Me.Btn_FormComPortAllmode01.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_FormComPortAllmode01.Name = "Btn_FormComPortAllmode01"
        Me.Btn_FormComPortAllmode01.Size = New System.Drawing.Size(220, 25)
        Me.Btn_FormComPortAllmode01.TabIndex = 107
        Me.Btn_FormComPortAllmode01.TabStop = False
        Me.Btn_FormComPortAllmode01.Text = "1.   ComPort    All Mode"
        Me.Btn_FormComPortAllmode01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_FormComPortAllmode01.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuForm01
        '
        Me.Btn_MdRtuForm01.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_MdRtuForm01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuForm01.Location = New System.Drawing.Point(5, 55)
        Me.Btn_MdRtuForm01.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_MdRtuForm01.Name = "Btn_MdRtuForm01"
        Me.Btn_MdRtuForm01.Size = New System.Drawing.Size(220, 25)
        Me.Btn_MdRtuForm01.TabIndex = 108
        Me.Btn_MdRtuForm01.TabStop = False
        Me.Btn_MdRtuForm01.Text = "3.   Modbus  RTU"
        Me.Btn_MdRtuForm01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_MdRtuForm01.UseVisualStyleBackColor = False
        '
        'Btn_PELLATIXForm
        '
        Me.Btn_PELLATIXForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PELLATIXForm.Location = New System.Drawing.Point(164, 633)
        Me.Btn_PELLATIXForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_PELLATIXForm.Name = "Btn_PELLATIXForm"
        Me.Btn_PELLATIXForm.Size = New System.Drawing.Size(52, 26)
        Me.Btn_PELLATIXForm.TabIndex = 109
        Me.Btn_PELLATIXForm.TabStop = False
        Me.Btn_PELLATIXForm.Text = "PELLATIX"
        Me.Btn_PELLATIXForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_PELLATIXForm.UseVisualStyleBackColor = True
        Me.Btn_PELLATIXForm.Visible = False
        '
        'Btn_HD200MForm
        '
        Me.Btn_HD200MForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_HD200MForm.Location = New System.Drawing.Point(118, 685)
        Me.Btn_HD200MForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_HD200MForm.Name = "Btn_HD200MForm"
        Me.Btn_HD200MForm.Size = New System.Drawing.Size(90, 26)
        Me.Btn_HD200MForm.TabIndex = 110
        Me.Btn_HD200MForm.TabStop = False
        Me.Btn_HD200MForm.Text = "HD-200M"
        Me.Btn_HD200MForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_HD200MForm.UseVisualStyleBackColor = True
        Me.Btn_HD200MForm.Visible = False
        '
        'Btn_ZhenZhanForm
        '
        Me.Btn_ZhenZhanForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ZhenZhanForm.Location = New System.Drawing.Point(62, 685)
        Me.Btn_ZhenZhanForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_ZhenZhanForm.Name = "Btn_ZhenZhanForm"
        Me.Btn_ZhenZhanForm.Size = New System.Drawing.Size(84, 26)
        Me.Btn_ZhenZhanForm.TabIndex = 111
        Me.Btn_ZhenZhanForm.TabStop = False
        Me.Btn_ZhenZhanForm.Text = "ZhenZhan"
        Me.Btn_ZhenZhanForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ZhenZhanForm.UseVisualStyleBackColor = True
        Me.Btn_ZhenZhanForm.Visible = False
        '
        'Btn_MitsubishiFXForm
        '
        Me.Btn_MitsubishiFXForm.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_MitsubishiFXForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MitsubishiFXForm.Location = New System.Drawing.Point(5, 180)
        Me.Btn_MitsubishiFXForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_MitsubishiFXForm.Name = "Btn_MitsubishiFXForm"
        Me.Btn_MitsubishiFXForm.Size = New System.Drawing.Size(220, 25)
        Me.Btn_MitsubishiFXForm.TabIndex = 112
        Me.Btn_MitsubishiFXForm.TabStop = False
        Me.Btn_MitsubishiFXForm.Text = "8.   Mitsubishi  FX  PLC"
        Me.Btn_MitsubishiFXForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_MitsubishiFXForm.UseVisualStyleBackColor = False
        '
        'Btn_StringForm
        '
        Me.Btn_StringForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_StringForm.Location = New System.Drawing.Point(9, 654)
        Me.Btn_StringForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_StringForm.Name = "Btn_StringForm"
        Me.Btn_StringForm.Size = New System.Drawing.Size(52, 30)
        Me.Btn_StringForm.TabIndex = 113
        Me.Btn_StringForm.TabStop = False
        Me.Btn_StringForm.Text = "String"
        Me.Btn_StringForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_StringForm.UseVisualStyleBackColor = True
        Me.Btn_StringForm.Visible = False
        '
        'Txt_ShowMac
        '
        Me.Txt_ShowMac.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_ShowMac.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowMac.Location = New System.Drawing.Point(153, 570)
        Me.Txt_ShowMac.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_ShowMac.Multiline = True
        Me.Txt_ShowMac.Name = "Txt_ShowMac"
        Me.Txt_ShowMac.ReadOnly = True
        Me.Txt_ShowMac.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_ShowMac.Size = New System.Drawing.Size(72, 18)
        Me.Txt_ShowMac.TabIndex = 114
        Me.Txt_ShowMac.TabStop = False
        Me.Txt_ShowMac.Text = "Mac:                  "
        '
        'Btn_PanasonicOpiuForm
        '
        Me.Btn_PanasonicOpiuForm.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_PanasonicOpiuForm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PanasonicOpiuForm.Location = New System.Drawing.Point(5, 305)
        Me.Btn_PanasonicOpiuForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_PanasonicOpiuForm.Name = "Btn_PanasonicOpiuForm"
        Me.Btn_PanasonicOpiuForm.Size = New System.Drawing.Size(220, 25)
        Me.Btn_PanasonicOpiuForm.TabIndex = 115
        Me.Btn_PanasonicOpiuForm.TabStop = False
        Me.Btn_PanasonicOpiuForm.Text = "13.   Panasonic WRT-2645K-8 OPIU"
        Me.Btn_PanasonicOpiuForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_PanasonicOpiuForm.UseVisualStyleBackColor = False
        '
        'Btn_PanasonicPLCForm
        '
        Me.Btn_PanasonicPLCForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PanasonicPLCForm.Location = New System.Drawing.Point(2, 612)
        Me.Btn_PanasonicPLCForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_PanasonicPLCForm.Name = "Btn_PanasonicPLCForm"
        Me.Btn_PanasonicPLCForm.Size = New System.Drawing.Size(210, 25)
        Me.Btn_PanasonicPLCForm.TabIndex = 116
        Me.Btn_PanasonicPLCForm.TabStop = False
        Me.Btn_PanasonicPLCForm.Text = "     Panasonic  PLC"
        Me.Btn_PanasonicPLCForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_PanasonicPLCForm.UseVisualStyleBackColor = True
        Me.Btn_PanasonicPLCForm.Visible = False
        '
        'Txt_Ver
        '
        Me.Txt_Ver.BackColor = System.Drawing.Color.DarkGray
        Me.Txt_Ver.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Ver.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ver.Location = New System.Drawing.Point(5, 518)
        Me.Txt_Ver.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Ver.Multiline = True
        Me.Txt_Ver.Name = "Txt_Ver"
        Me.Txt_Ver.ReadOnly = True
        Me.Txt_Ver.Size = New System.Drawing.Size(218, 18)
        Me.Txt_Ver.TabIndex = 117
        Me.Txt_Ver.TabStop = False
        Me.Txt_Ver.Text = "Ver:                       "
        '
        'Btn_Net
        '
        Me.Btn_Net.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Net.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Net.Location = New System.Drawing.Point(5, 205)
        Me.Btn_Net.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Net.Name = "Btn_Net"
        Me.Btn_Net.Size = New System.Drawing.Size(220, 25)
        Me.Btn_Net.TabIndex = 118
        Me.Btn_Net.TabStop = False
        Me.Btn_Net.Text = "9.   Computer  information"
        Me.Btn_Net.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Net.UseVisualStyleBackColor = False
        '
        'Timer_numberInc
        '
        Me.Timer_numberInc.Interval = 1000
        '
        'Btn_Chart01
        '
        Me.Btn_Chart01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chart01.Location = New System.Drawing.Point(2, 685)
        Me.Btn_Chart01.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Chart01.Name = "Btn_Chart01"
        Me.Btn_Chart01.Size = New System.Drawing.Size(54, 30)
        Me.Btn_Chart01.TabIndex = 119
        Me.Btn_Chart01.TabStop = False
        Me.Btn_Chart01.Text = "Chart"
        Me.Btn_Chart01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Chart01.UseVisualStyleBackColor = True
        Me.Btn_Chart01.Visible = False
        '
        'Btn_GoogleMap
        '
        Me.Btn_GoogleMap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_GoogleMap.Location = New System.Drawing.Point(62, 633)
        Me.Btn_GoogleMap.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_GoogleMap.Name = "Btn_GoogleMap"
        Me.Btn_GoogleMap.Size = New System.Drawing.Size(94, 30)
        Me.Btn_GoogleMap.TabIndex = 120
        Me.Btn_GoogleMap.TabStop = False
        Me.Btn_GoogleMap.Text = "Goocle Map"
        Me.Btn_GoogleMap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_GoogleMap.UseVisualStyleBackColor = True
        Me.Btn_GoogleMap.Visible = False
        '
        'Btn_Violet
        '
        Me.Btn_Violet.BackColor = System.Drawing.Color.Violet
        Me.Btn_Violet.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Violet.Location = New System.Drawing.Point(2, 442)
        Me.Btn_Violet.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Violet.Name = "Btn_Violet"
        Me.Btn_Violet.Size = New System.Drawing.Size(24, 25)
        Me.Btn_Violet.TabIndex = 121
        Me.Btn_Violet.UseVisualStyleBackColor = False
        '
        'Btn_Control
        '
        Me.Btn_Control.BackColor = System.Drawing.Color.DarkGray
        Me.Btn_Control.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Control.Location = New System.Drawing.Point(122, 442)
        Me.Btn_Control.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Control.Name = "Btn_Control"
        Me.Btn_Control.Size = New System.Drawing.Size(24, 25)
        Me.Btn_Control.TabIndex = 122
        Me.Btn_Control.UseVisualStyleBackColor = False
        '
        'Btn_pink
        '
        Me.Btn_pink.BackColor = System.Drawing.Color.Pink
        Me.Btn_pink.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_pink.Location = New System.Drawing.Point(32, 442)
        Me.Btn_pink.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_pink.Name = "Btn_pink"
        Me.Btn_pink.Size = New System.Drawing.Size(24, 25)
        Me.Btn_pink.TabIndex = 123
        Me.Btn_pink.UseVisualStyleBackColor = False
        '
        'Btn_SkyBlue
        '
        Me.Btn_SkyBlue.BackColor = System.Drawing.Color.SkyBlue
        Me.Btn_SkyBlue.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SkyBlue.Location = New System.Drawing.Point(92, 442)
        Me.Btn_SkyBlue.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_SkyBlue.Name = "Btn_SkyBlue"
        Me.Btn_SkyBlue.Size = New System.Drawing.Size(24, 25)
        Me.Btn_SkyBlue.TabIndex = 124
        Me.Btn_SkyBlue.UseVisualStyleBackColor = False
        '
        'Btn_LightSteelBlue
        '
        Me.Btn_LightSteelBlue.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_LightSteelBlue.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LightSteelBlue.Location = New System.Drawing.Point(62, 442)
        Me.Btn_LightSteelBlue.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_LightSteelBlue.Name = "Btn_LightSteelBlue"
        Me.Btn_LightSteelBlue.Size = New System.Drawing.Size(24, 25)
        Me.Btn_LightSteelBlue.TabIndex = 125
        Me.Btn_LightSteelBlue.UseVisualStyleBackColor = False
        '
        'Btn_MitsubishiFX3UForm
        '
        Me.Btn_MitsubishiFX3UForm.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_MitsubishiFX3UForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MitsubishiFX3UForm.Location = New System.Drawing.Point(5, 130)
        Me.Btn_MitsubishiFX3UForm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_MitsubishiFX3UForm.Name = "Btn_MitsubishiFX3UForm"
        Me.Btn_MitsubishiFX3UForm.Size = New System.Drawing.Size(220, 25)
        Me.Btn_MitsubishiFX3UForm.TabIndex = 126
        Me.Btn_MitsubishiFX3UForm.TabStop = False
        Me.Btn_MitsubishiFX3UForm.Text = "6.   Mitsubishi  FX3U"
        Me.Btn_MitsubishiFX3UForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_MitsubishiFX3UForm.UseVisualStyleBackColor = False
        '
        'Btn_XML
        '
        Me.Btn_XML.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_XML.Location = New System.Drawing.Point(4, 633)
        Me.Btn_XML.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_XML.Name = "Btn_XML"
        Me.Btn_XML.Size = New System.Drawing.Size(52, 30)
        Me.Btn_XML.TabIndex = 127
        Me.Btn_XML.TabStop = False
        Me.Btn_XML.Text = "XML"
        Me.Btn_XML.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_XML.UseVisualStyleBackColor = True
        Me.Btn_XML.Visible = False
        '
        'Txt_ShowHD
        '
        Me.Txt_ShowHD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_ShowHD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowHD.Location = New System.Drawing.Point(84, 548)
        Me.Txt_ShowHD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_ShowHD.Multiline = True
        Me.Txt_ShowHD.Name = "Txt_ShowHD"
        Me.Txt_ShowHD.ReadOnly = True
        Me.Txt_ShowHD.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_ShowHD.Size = New System.Drawing.Size(72, 18)
        Me.Txt_ShowHD.TabIndex = 128
        Me.Txt_ShowHD.TabStop = False
        Me.Txt_ShowHD.Text = "HD:                  "
        '
        'Txt_ShowMB
        '
        Me.Txt_ShowMB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_ShowMB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowMB.Location = New System.Drawing.Point(5, 548)
        Me.Txt_ShowMB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_ShowMB.Multiline = True
        Me.Txt_ShowMB.Name = "Txt_ShowMB"
        Me.Txt_ShowMB.ReadOnly = True
        Me.Txt_ShowMB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_ShowMB.Size = New System.Drawing.Size(72, 18)
        Me.Txt_ShowMB.TabIndex = 129
        Me.Txt_ShowMB.TabStop = False
        Me.Txt_ShowMB.Text = "MB:                  "
        '
        'Txt_ShowCpuID
        '
        Me.Txt_ShowCpuID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_ShowCpuID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowCpuID.Location = New System.Drawing.Point(84, 570)
        Me.Txt_ShowCpuID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_ShowCpuID.Multiline = True
        Me.Txt_ShowCpuID.Name = "Txt_ShowCpuID"
        Me.Txt_ShowCpuID.ReadOnly = True
        Me.Txt_ShowCpuID.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_ShowCpuID.Size = New System.Drawing.Size(72, 18)
        Me.Txt_ShowCpuID.TabIndex = 130
        Me.Txt_ShowCpuID.TabStop = False
        Me.Txt_ShowCpuID.Text = "CPU:                  "
        '
        'Btn_ARP
        '
        Me.Btn_ARP.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_ARP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ARP.Location = New System.Drawing.Point(5, 230)
        Me.Btn_ARP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_ARP.Name = "Btn_ARP"
        Me.Btn_ARP.Size = New System.Drawing.Size(220, 25)
        Me.Btn_ARP.TabIndex = 131
        Me.Btn_ARP.TabStop = False
        Me.Btn_ARP.Text = "10.  CMD"
        Me.Btn_ARP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ARP.UseVisualStyleBackColor = False
        '
        'Btn_FX3UENETADP
        '
        Me.Btn_FX3UENETADP.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_FX3UENETADP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UENETADP.Location = New System.Drawing.Point(5, 155)
        Me.Btn_FX3UENETADP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_FX3UENETADP.Name = "Btn_FX3UENETADP"
        Me.Btn_FX3UENETADP.Size = New System.Drawing.Size(220, 25)
        Me.Btn_FX3UENETADP.TabIndex = 132
        Me.Btn_FX3UENETADP.TabStop = False
        Me.Btn_FX3UENETADP.Text = "7.   Mitsubishi  FX3U-ENET-ADP"
        Me.Btn_FX3UENETADP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_FX3UENETADP.UseVisualStyleBackColor = False
        '
        'Btn_Scan_fast_IP
        '
        Me.Btn_Scan_fast_IP.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Scan_fast_IP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Scan_fast_IP.Location = New System.Drawing.Point(5, 255)
        Me.Btn_Scan_fast_IP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Scan_fast_IP.Name = "Btn_Scan_fast_IP"
        Me.Btn_Scan_fast_IP.Size = New System.Drawing.Size(220, 25)
        Me.Btn_Scan_fast_IP.TabIndex = 133
        Me.Btn_Scan_fast_IP.TabStop = False
        Me.Btn_Scan_fast_IP.Text = "11.  Scan  IP"
        Me.Btn_Scan_fast_IP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Scan_fast_IP.UseVisualStyleBackColor = False
        '
        'Btn_English
        '
        Me.Btn_English.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_English.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_English.Location = New System.Drawing.Point(5, 330)
        Me.Btn_English.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(220, 25)
        Me.Btn_English.TabIndex = 134
        Me.Btn_English.TabStop = False
        Me.Btn_English.Text = "14.  Eglish"
        Me.Btn_English.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_English.UseVisualStyleBackColor = False
        '
        'Btn_AcuPoint
        '
        Me.Btn_AcuPoint.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_AcuPoint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AcuPoint.Location = New System.Drawing.Point(5, 386)
        Me.Btn_AcuPoint.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_AcuPoint.Name = "Btn_AcuPoint"
        Me.Btn_AcuPoint.Size = New System.Drawing.Size(220, 25)
        Me.Btn_AcuPoint.TabIndex = 135
        Me.Btn_AcuPoint.TabStop = False
        Me.Btn_AcuPoint.Text = ".....  AcuPoint"
        Me.Btn_AcuPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_AcuPoint.UseVisualStyleBackColor = False
        Me.Btn_AcuPoint.Visible = False
        '
        'Lbl_Current_IP
        '
        Me.Lbl_Current_IP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_Current_IP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Current_IP.Location = New System.Drawing.Point(6, 570)
        Me.Lbl_Current_IP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Lbl_Current_IP.Multiline = True
        Me.Lbl_Current_IP.Name = "Lbl_Current_IP"
        Me.Lbl_Current_IP.ReadOnly = True
        Me.Lbl_Current_IP.Size = New System.Drawing.Size(72, 18)
        Me.Lbl_Current_IP.TabIndex = 136
        Me.Lbl_Current_IP.TabStop = False
        Me.Lbl_Current_IP.Text = "IP:                       "
        '
        'BtnZero
        '
        Me.BtnZero.BackColor = System.Drawing.SystemColors.Control
        Me.BtnZero.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnZero.Location = New System.Drawing.Point(119, 413)
        Me.BtnZero.Name = "BtnZero"
        Me.BtnZero.Size = New System.Drawing.Size(50, 25)
        Me.BtnZero.TabIndex = 140
        Me.BtnZero.Text = "Zero"
        Me.BtnZero.UseVisualStyleBackColor = False
        '
        'BtnDown
        '
        Me.BtnDown.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDown.Location = New System.Drawing.Point(175, 413)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.Size = New System.Drawing.Size(50, 25)
        Me.BtnDown.TabIndex = 139
        Me.BtnDown.Text = "Down"
        Me.BtnDown.UseVisualStyleBackColor = False
        '
        'BtnUp
        '
        Me.BtnUp.BackColor = System.Drawing.SystemColors.Control
        Me.BtnUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUp.Location = New System.Drawing.Point(61, 413)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.Size = New System.Drawing.Size(50, 25)
        Me.BtnUp.TabIndex = 137
        Me.BtnUp.Text = "Up"
        Me.BtnUp.UseVisualStyleBackColor = False
        '
        'TxtVolume
        '
        Me.TxtVolume.BackColor = System.Drawing.Color.DarkGray
        Me.TxtVolume.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtVolume.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVolume.Location = New System.Drawing.Point(9, 419)
        Me.TxtVolume.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtVolume.Name = "TxtVolume"
        Me.TxtVolume.ReadOnly = True
        Me.TxtVolume.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtVolume.Size = New System.Drawing.Size(52, 15)
        Me.TxtVolume.TabIndex = 141
        Me.TxtVolume.TabStop = False
        Me.TxtVolume.Text = "Volume "
        '
        'Timer_volume_up
        '
        '
        'Timer_volume_down
        '
        Me.Timer_volume_down.Interval = 250
        '
        'Btn_goodinfo
        '
        Me.Btn_goodinfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_goodinfo.Location = New System.Drawing.Point(140, 659)
        Me.Btn_goodinfo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_goodinfo.Name = "Btn_goodinfo"
        Me.Btn_goodinfo.Size = New System.Drawing.Size(76, 25)
        Me.Btn_goodinfo.TabIndex = 142
        Me.Btn_goodinfo.TabStop = False
        Me.Btn_goodinfo.Text = "Goodinfo"
        Me.Btn_goodinfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_goodinfo.UseVisualStyleBackColor = True
        Me.Btn_goodinfo.Visible = False
        '
        'Txt_cpu_temperature
        '
        Me.Txt_cpu_temperature.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_cpu_temperature.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_cpu_temperature.Location = New System.Drawing.Point(5, 593)
        Me.Txt_cpu_temperature.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_cpu_temperature.Multiline = True
        Me.Txt_cpu_temperature.Name = "Txt_cpu_temperature"
        Me.Txt_cpu_temperature.ReadOnly = True
        Me.Txt_cpu_temperature.Size = New System.Drawing.Size(211, 18)
        Me.Txt_cpu_temperature.TabIndex = 143
        Me.Txt_cpu_temperature.TabStop = False
        Me.Txt_cpu_temperature.Text = "Txt_cpu_temperature"
        Me.Txt_cpu_temperature.Visible = False
        '
        'Btn_Green
        '
        Me.Btn_Green.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Green.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Green.Location = New System.Drawing.Point(198, 442)
        Me.Btn_Green.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Green.Name = "Btn_Green"
        Me.Btn_Green.Size = New System.Drawing.Size(24, 25)
        Me.Btn_Green.TabIndex = 144
        Me.Btn_Green.UseVisualStyleBackColor = False
        '
        'Txt_Lock
        '
        Me.Txt_Lock.BackColor = System.Drawing.Color.Black
        Me.Txt_Lock.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Lock.ForeColor = System.Drawing.Color.Lime
        Me.Txt_Lock.Location = New System.Drawing.Point(85, 471)
        Me.Txt_Lock.Multiline = True
        Me.Txt_Lock.Name = "Txt_Lock"
        Me.Txt_Lock.ReadOnly = True
        Me.Txt_Lock.Size = New System.Drawing.Size(140, 43)
        Me.Txt_Lock.TabIndex = 145
        Me.Txt_Lock.Text = " Num"
        '
        'PictureBox_PELLATIX
        '
        Me.PictureBox_PELLATIX.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox_PELLATIX.Location = New System.Drawing.Point(5, 471)
        Me.PictureBox_PELLATIX.Name = "PictureBox_PELLATIX"
        Me.PictureBox_PELLATIX.Size = New System.Drawing.Size(75, 42)
        Me.PictureBox_PELLATIX.TabIndex = 146
        Me.PictureBox_PELLATIX.TabStop = False
        '
        'Btn_Windows_tool
        '
        Me.Btn_Windows_tool.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Windows_tool.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Windows_tool.Location = New System.Drawing.Point(5, 280)
        Me.Btn_Windows_tool.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Windows_tool.Name = "Btn_Windows_tool"
        Me.Btn_Windows_tool.Size = New System.Drawing.Size(220, 25)
        Me.Btn_Windows_tool.TabIndex = 147
        Me.Btn_Windows_tool.TabStop = False
        Me.Btn_Windows_tool.Text = "12.  Windows  tools"
        Me.Btn_Windows_tool.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Windows_tool.UseVisualStyleBackColor = False
        '
        'Btn_TCP
        '
        Me.Btn_TCP.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_TCP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_TCP.Location = New System.Drawing.Point(5, 355)
        Me.Btn_TCP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_TCP.Name = "Btn_TCP"
        Me.Btn_TCP.Size = New System.Drawing.Size(220, 25)
        Me.Btn_TCP.TabIndex = 148
        Me.Btn_TCP.TabStop = False
        Me.Btn_TCP.Text = "15.  TCP"
        Me.Btn_TCP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_TCP.UseVisualStyleBackColor = False
        '
        'Form_00_index
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(229, 716)
        Me.Controls.Add(Me.Btn_TCP)
        Me.Controls.Add(Me.Btn_Windows_tool)
        Me.Controls.Add(Me.PictureBox_PELLATIX)
        Me.Controls.Add(Me.Txt_Lock)
        Me.Controls.Add(Me.Btn_Green)
        Me.Controls.Add(Me.Txt_cpu_temperature)
        Me.Controls.Add(Me.Btn_goodinfo)
        Me.Controls.Add(Me.TxtVolume)
        Me.Controls.Add(Me.BtnZero)
        Me.Controls.Add(Me.BtnDown)
        Me.Controls.Add(Me.BtnUp)
        Me.Controls.Add(Me.Lbl_Current_IP)
        Me.Controls.Add(Me.Btn_AcuPoint)
        Me.Controls.Add(Me.Btn_English)
        Me.Controls.Add(Me.Btn_Scan_fast_IP)
        Me.Controls.Add(Me.Btn_FX3UENETADP)
        Me.Controls.Add(Me.Btn_ARP)
        Me.Controls.Add(Me.Btn_XML)
        Me.Controls.Add(Me.Btn_GoogleMap)
        Me.Controls.Add(Me.Btn_Chart01)
        Me.Controls.Add(Me.Btn_StringForm)
        Me.Controls.Add(Me.Btn_ZhenZhanForm)
        Me.Controls.Add(Me.Btn_HD200MForm)
        Me.Controls.Add(Me.Btn_PELLATIXForm)
        Me.Controls.Add(Me.Txt_ShowCpuID)
        Me.Controls.Add(Me.Txt_ShowMB)
        Me.Controls.Add(Me.Txt_ShowHD)
        Me.Controls.Add(Me.Btn_MitsubishiFX3UForm)
        Me.Controls.Add(Me.Btn_LightSteelBlue)
        Me.Controls.Add(Me.Btn_SkyBlue)
        Me.Controls.Add(Me.Btn_pink)
        Me.Controls.Add(Me.Btn_Control)
        Me.Controls.Add(Me.Btn_Violet)
        Me.Controls.Add(Me.Btn_Net)
        Me.Controls.Add(Me.Txt_Ver)
        Me.Controls.Add(Me.Btn_PanasonicPLCForm)
        Me.Controls.Add(Me.Btn_PanasonicOpiuForm)
        Me.Controls.Add(Me.Txt_ShowMac)
        Me.Controls.Add(Me.Btn_MitsubishiFXForm)
        Me.Controls.Add(Me.Btn_MdRtuForm01)
        Me.Controls.Add(Me.Btn_FormComPortAllmode01)
        Me.Controls.Add(Me.Btn_ComportBinary)
        Me.Controls.Add(Me.Btn_MdAsciiForm01)
        Me.Controls.Add(Me.Btn_MdTcpForm01)
        Me.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form_00_index"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "C Y H"
        CType(Me.PictureBox_PELLATIX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Btn_MdAsciiForm01 As Button
    Friend WithEvents Btn_MdTcpForm01 As Button
    Friend WithEvents Btn_ComportBinary As Button
    Friend WithEvents Btn_FormComPortAllmode01 As Button
    Friend WithEvents Btn_MdRtuForm01 As Button
    Friend WithEvents Btn_PELLATIXForm As Button
    Friend WithEvents Btn_HD200MForm As Button
    Friend WithEvents Btn_ZhenZhanForm As Button
    Friend WithEvents Btn_MitsubishiFXForm As Button
    Friend WithEvents Btn_StringForm As Button
    Friend WithEvents Txt_ShowMac As TextBox
    Friend WithEvents Btn_PanasonicOpiuForm As Button
    Friend WithEvents Btn_PanasonicPLCForm As Button
    Friend WithEvents Txt_Ver As TextBox
    Friend WithEvents Btn_Net As Button
    Friend WithEvents Timer_numberInc As Timer
    Friend WithEvents Btn_Chart01 As Button
    Friend WithEvents Btn_GoogleMap As Button
    Friend WithEvents Btn_Violet As Button
    Friend WithEvents Btn_Control As Button
    Friend WithEvents Btn_pink As Button
    Friend WithEvents Btn_SkyBlue As Button
    Friend WithEvents Btn_LightSteelBlue As Button
    Friend WithEvents Btn_MitsubishiFX3UForm As Button
    Friend WithEvents Btn_XML As Button
    Friend WithEvents Txt_ShowHD As TextBox
    Friend WithEvents Txt_ShowMB As TextBox
    Friend WithEvents Txt_ShowCpuID As TextBox
    Friend WithEvents Btn_ARP As Button
    Friend WithEvents Btn_FX3UENETADP As Button
    Friend WithEvents Btn_Scan_fast_IP As Button
    Friend WithEvents Btn_English As Button
    Friend WithEvents Btn_AcuPoint As Button
    Friend WithEvents Lbl_Current_IP As TextBox
    Friend WithEvents BtnZero As Button
    Friend WithEvents BtnDown As Button
    Friend WithEvents BtnUp As Button
    Friend WithEvents TxtVolume As TextBox
    Friend WithEvents Timer_volume_up As Timer
    Friend WithEvents Timer_volume_down As Timer
    Friend WithEvents Btn_goodinfo As Button
    Friend WithEvents Txt_cpu_temperature As TextBox
    Friend WithEvents Btn_Green As Button
    Friend WithEvents Txt_Lock As TextBox
    Friend WithEvents PictureBox_PELLATIX As PictureBox
    Friend WithEvents Btn_Windows_tool As Button
    Friend WithEvents Btn_TCP As Button
End Class
