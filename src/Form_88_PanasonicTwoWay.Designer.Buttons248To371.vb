Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    'Windows Form 設計工具可以使用它進行修改。
    '請不要使用程式碼編輯器進行修改。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        ' 
        ' Button248
        ' 
        Button248.BackColor = System.Drawing.Color.MediumSeaGreen
        Button248.Location = New System.Drawing.Point(445, 375)
        Button248.Name = "Button248"
        Button248.Size = New System.Drawing.Size(80, 50)
        Button248.TabIndex = 9
        Button248.Text = "Button248"
        Button248.UseVisualStyleBackColor = False
        ' 
        ' Button249
        ' 
        Button249.BackColor = System.Drawing.Color.MediumSeaGreen
        Button249.Location = New System.Drawing.Point(530, 225)
        Button249.Name = "Button249"
        Button249.Size = New System.Drawing.Size(80, 50)
        Button249.TabIndex = 8
        Button249.Text = "Button249"
        Button249.UseVisualStyleBackColor = False
        ' 
        ' Button250
        ' 
        Button250.BackColor = System.Drawing.Color.MediumSeaGreen
        Button250.Location = New System.Drawing.Point(530, 275)
        Button250.Name = "Button250"
        Button250.Size = New System.Drawing.Size(80, 50)
        Button250.TabIndex = 7
        Button250.Text = "Button250"
        Button250.UseVisualStyleBackColor = False
        ' 
        ' Button251
        ' 
        Button251.BackColor = System.Drawing.Color.MediumSeaGreen
        Button251.Location = New System.Drawing.Point(530, 325)
        Button251.Name = "Button251"
        Button251.Size = New System.Drawing.Size(80, 50)
        Button251.TabIndex = 6
        Button251.Text = "Button251"
        Button251.UseVisualStyleBackColor = False
        ' 
        ' Button252
        ' 
        Button252.BackColor = System.Drawing.Color.MediumSeaGreen
        Button252.Location = New System.Drawing.Point(530, 375)
        Button252.Name = "Button252"
        Button252.Size = New System.Drawing.Size(80, 50)
        Button252.TabIndex = 5
        Button252.Text = "Button252"
        Button252.UseVisualStyleBackColor = False
        ' 
        ' Button253
        ' 
        Button253.BackColor = System.Drawing.Color.MediumSeaGreen
        Button253.Location = New System.Drawing.Point(615, 225)
        Button253.Name = "Button253"
        Button253.Size = New System.Drawing.Size(80, 50)
        Button253.TabIndex = 4
        Button253.Text = "Button253"
        Button253.UseVisualStyleBackColor = False
        ' 
        ' Button254
        ' 
        Button254.BackColor = System.Drawing.Color.MediumSeaGreen
        Button254.Location = New System.Drawing.Point(615, 275)
        Button254.Name = "Button254"
        Button254.Size = New System.Drawing.Size(80, 50)
        Button254.TabIndex = 3
        Button254.Text = "Button254"
        Button254.UseVisualStyleBackColor = False
        ' 
        ' Button255
        ' 
        Button255.BackColor = System.Drawing.Color.MediumSeaGreen
        Button255.Location = New System.Drawing.Point(615, 325)
        Button255.Name = "Button255"
        Button255.Size = New System.Drawing.Size(80, 50)
        Button255.TabIndex = 2
        Button255.Text = "Button255"
        Button255.UseVisualStyleBackColor = False
        ' 
        ' Button256
        ' 
        Button256.BackColor = System.Drawing.Color.MediumSeaGreen
        Button256.Location = New System.Drawing.Point(615, 375)
        Button256.Name = "Button256"
        Button256.Size = New System.Drawing.Size(80, 50)
        Button256.TabIndex = 0
        Button256.Text = "Button256"
        Button256.UseVisualStyleBackColor = False
        ' 
        ' TabPage_Coil_257_320
        ' 
        TabPage_Coil_257_320.Controls.Add(GroupBox5)
        TabPage_Coil_257_320.Location = New System.Drawing.Point(4, 29)
        TabPage_Coil_257_320.Name = "TabPage_Coil_257_320"
        TabPage_Coil_257_320.Size = New System.Drawing.Size(776, 448)
        TabPage_Coil_257_320.TabIndex = 13
        TabPage_Coil_257_320.Text = "群組   1 ~ 64"
        TabPage_Coil_257_320.UseVisualStyleBackColor = True
        ' 
        ' GroupBox5
        ' 
        GroupBox5.Controls.Add(Button257)
        GroupBox5.Controls.Add(Button258)
        GroupBox5.Controls.Add(Button259)
        GroupBox5.Controls.Add(Button260)
        GroupBox5.Controls.Add(Button261)
        GroupBox5.Controls.Add(Button262)
        GroupBox5.Controls.Add(Button263)
        GroupBox5.Controls.Add(Button264)
        GroupBox5.Controls.Add(Button265)
        GroupBox5.Controls.Add(Button266)
        GroupBox5.Controls.Add(Button267)
        GroupBox5.Controls.Add(Button268)
        GroupBox5.Controls.Add(Button269)
        GroupBox5.Controls.Add(Button270)
        GroupBox5.Controls.Add(Button271)
        GroupBox5.Controls.Add(Button272)
        GroupBox5.Controls.Add(Button273)
        GroupBox5.Controls.Add(Button274)
        GroupBox5.Controls.Add(Button275)
        GroupBox5.Controls.Add(Button276)
        GroupBox5.Controls.Add(Button277)
        GroupBox5.Controls.Add(Button278)
        GroupBox5.Controls.Add(Button279)
        GroupBox5.Controls.Add(Button280)
        GroupBox5.Controls.Add(Button281)
        GroupBox5.Controls.Add(Button282)
        GroupBox5.Controls.Add(Button283)
        GroupBox5.Controls.Add(Button284)
        GroupBox5.Controls.Add(Button285)
        GroupBox5.Controls.Add(Button286)
        GroupBox5.Controls.Add(Button287)
        GroupBox5.Controls.Add(Button288)
        GroupBox5.Controls.Add(Button289)
        GroupBox5.Controls.Add(Button290)
        GroupBox5.Controls.Add(Button291)
        GroupBox5.Controls.Add(Button292)
        GroupBox5.Controls.Add(Button293)
        GroupBox5.Controls.Add(Button294)
        GroupBox5.Controls.Add(Button295)
        GroupBox5.Controls.Add(Button296)
        GroupBox5.Controls.Add(Button297)
        GroupBox5.Controls.Add(Button298)
        GroupBox5.Controls.Add(Button299)
        GroupBox5.Controls.Add(Button300)
        GroupBox5.Controls.Add(Button301)
        GroupBox5.Controls.Add(Button302)
        GroupBox5.Controls.Add(Button303)
        GroupBox5.Controls.Add(Button304)
        GroupBox5.Controls.Add(Button305)
        GroupBox5.Controls.Add(Button306)
        GroupBox5.Controls.Add(Button307)
        GroupBox5.Controls.Add(Button308)
        GroupBox5.Controls.Add(Button309)
        GroupBox5.Controls.Add(Button310)
        GroupBox5.Controls.Add(Button311)
        GroupBox5.Controls.Add(Button312)
        GroupBox5.Controls.Add(Button313)
        GroupBox5.Controls.Add(Button314)
        GroupBox5.Controls.Add(Button315)
        GroupBox5.Controls.Add(Button316)
        GroupBox5.Controls.Add(Button317)
        GroupBox5.Controls.Add(Button318)
        GroupBox5.Controls.Add(Button319)
        GroupBox5.Controls.Add(Button320)
        GroupBox5.Location = New System.Drawing.Point(0, 0)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(700, 430)
        GroupBox5.TabIndex = 3
        GroupBox5.TabStop = False
        ' 
        ' Button257
        ' 
        Button257.BackColor = System.Drawing.Color.MediumSeaGreen
        Button257.Location = New System.Drawing.Point(5, 5)
        Button257.Name = "Button257"
        Button257.Size = New System.Drawing.Size(80, 50)
        Button257.TabIndex = 64
        Button257.Text = "Button257"
        Button257.UseVisualStyleBackColor = False
        ' 
        ' Button258
        ' 
        Button258.BackColor = System.Drawing.Color.MediumSeaGreen
        Button258.Location = New System.Drawing.Point(5, 55)
        Button258.Name = "Button258"
        Button258.Size = New System.Drawing.Size(80, 50)
        Button258.TabIndex = 63
        Button258.Text = "Button258"
        Button258.UseVisualStyleBackColor = False
        ' 
        ' Button259
        ' 
        Button259.BackColor = System.Drawing.Color.MediumSeaGreen
        Button259.Location = New System.Drawing.Point(5, 105)
        Button259.Name = "Button259"
        Button259.Size = New System.Drawing.Size(80, 50)
        Button259.TabIndex = 62
        Button259.Text = "Button259"
        Button259.UseVisualStyleBackColor = False
        ' 
        ' Button260
        ' 
        Button260.BackColor = System.Drawing.Color.MediumSeaGreen
        Button260.Location = New System.Drawing.Point(4, 155)
        Button260.Name = "Button260"
        Button260.Size = New System.Drawing.Size(80, 50)
        Button260.TabIndex = 61
        Button260.Text = "Button260"
        Button260.UseVisualStyleBackColor = False
        ' 
        ' Button261
        ' 
        Button261.BackColor = System.Drawing.Color.MediumSeaGreen
        Button261.Location = New System.Drawing.Point(90, 5)
        Button261.Name = "Button261"
        Button261.Size = New System.Drawing.Size(80, 50)
        Button261.TabIndex = 60
        Button261.Text = "Button261"
        Button261.UseVisualStyleBackColor = False
        ' 
        ' Button262
        ' 
        Button262.BackColor = System.Drawing.Color.MediumSeaGreen
        Button262.Location = New System.Drawing.Point(90, 55)
        Button262.Name = "Button262"
        Button262.Size = New System.Drawing.Size(80, 50)
        Button262.TabIndex = 59
        Button262.Text = "Button262"
        Button262.UseVisualStyleBackColor = False
        ' 
        ' Button263
        ' 
        Button263.BackColor = System.Drawing.Color.MediumSeaGreen
        Button263.Location = New System.Drawing.Point(90, 105)
        Button263.Name = "Button263"
        Button263.Size = New System.Drawing.Size(80, 50)
        Button263.TabIndex = 58
        Button263.Text = "Button263"
        Button263.UseVisualStyleBackColor = False
        ' 
        ' Button264
        ' 
        Button264.BackColor = System.Drawing.Color.MediumSeaGreen
        Button264.Location = New System.Drawing.Point(90, 155)
        Button264.Name = "Button264"
        Button264.Size = New System.Drawing.Size(80, 50)
        Button264.TabIndex = 57
        Button264.Text = "Button264"
        Button264.UseVisualStyleBackColor = False
        ' 
        ' Button265
        ' 
        Button265.BackColor = System.Drawing.Color.MediumSeaGreen
        Button265.Location = New System.Drawing.Point(175, 5)
        Button265.Name = "Button265"
        Button265.Size = New System.Drawing.Size(80, 50)
        Button265.TabIndex = 56
        Button265.Text = "Button265"
        Button265.UseVisualStyleBackColor = False
        ' 
        ' Button266
        ' 
        Button266.BackColor = System.Drawing.Color.MediumSeaGreen
        Button266.Location = New System.Drawing.Point(175, 55)
        Button266.Name = "Button266"
        Button266.Size = New System.Drawing.Size(80, 50)
        Button266.TabIndex = 55
        Button266.Text = "Button266"
        Button266.UseVisualStyleBackColor = False
        ' 
        ' Button267
        ' 
        Button267.BackColor = System.Drawing.Color.MediumSeaGreen
        Button267.Location = New System.Drawing.Point(175, 105)
        Button267.Name = "Button267"
        Button267.Size = New System.Drawing.Size(80, 50)
        Button267.TabIndex = 54
        Button267.Text = "Button267"
        Button267.UseVisualStyleBackColor = False
        ' 
        ' Button268
        ' 
        Button268.BackColor = System.Drawing.Color.MediumSeaGreen
        Button268.Location = New System.Drawing.Point(175, 155)
        Button268.Name = "Button268"
        Button268.Size = New System.Drawing.Size(80, 50)
        Button268.TabIndex = 53
        Button268.Text = "Button268"
        Button268.UseVisualStyleBackColor = False
        ' 
        ' Button269
        ' 
        Button269.BackColor = System.Drawing.Color.MediumSeaGreen
        Button269.Location = New System.Drawing.Point(260, 5)
        Button269.Name = "Button269"
        Button269.Size = New System.Drawing.Size(80, 50)
        Button269.TabIndex = 52
        Button269.Text = "Button269"
        Button269.UseVisualStyleBackColor = False
        ' 
        ' Button270
        ' 
        Button270.BackColor = System.Drawing.Color.MediumSeaGreen
        Button270.Location = New System.Drawing.Point(260, 55)
        Button270.Name = "Button270"
        Button270.Size = New System.Drawing.Size(80, 50)
        Button270.TabIndex = 51
        Button270.Text = "Button270"
        Button270.UseVisualStyleBackColor = False
        ' 
        ' Button271
        ' 
        Button271.BackColor = System.Drawing.Color.MediumSeaGreen
        Button271.Location = New System.Drawing.Point(260, 105)
        Button271.Name = "Button271"
        Button271.Size = New System.Drawing.Size(80, 50)
        Button271.TabIndex = 50
        Button271.Text = "Button271"
        Button271.UseVisualStyleBackColor = False
        ' 
        ' Button272
        ' 
        Button272.BackColor = System.Drawing.Color.MediumSeaGreen
        Button272.Location = New System.Drawing.Point(260, 155)
        Button272.Name = "Button272"
        Button272.Size = New System.Drawing.Size(80, 50)
        Button272.TabIndex = 49
        Button272.Text = "Button272"
        Button272.UseVisualStyleBackColor = False
        ' 
        ' Button273
        ' 
        Button273.BackColor = System.Drawing.Color.MediumSeaGreen
        Button273.Location = New System.Drawing.Point(360, 5)
        Button273.Name = "Button273"
        Button273.Size = New System.Drawing.Size(80, 50)
        Button273.TabIndex = 48
        Button273.Text = "Button273"
        Button273.UseVisualStyleBackColor = False
        ' 
        ' Button274
        ' 
        Button274.BackColor = System.Drawing.Color.MediumSeaGreen
        Button274.Location = New System.Drawing.Point(360, 55)
        Button274.Name = "Button274"
        Button274.Size = New System.Drawing.Size(80, 50)
        Button274.TabIndex = 47
        Button274.Text = "Button274"
        Button274.UseVisualStyleBackColor = False
        ' 
        ' Button275
        ' 
        Button275.BackColor = System.Drawing.Color.MediumSeaGreen
        Button275.Location = New System.Drawing.Point(360, 105)
        Button275.Name = "Button275"
        Button275.Size = New System.Drawing.Size(80, 50)
        Button275.TabIndex = 46
        Button275.Text = "Button275"
        Button275.UseVisualStyleBackColor = False
        ' 
        ' Button276
        ' 
        Button276.BackColor = System.Drawing.Color.MediumSeaGreen
        Button276.Location = New System.Drawing.Point(360, 155)
        Button276.Name = "Button276"
        Button276.Size = New System.Drawing.Size(80, 50)
        Button276.TabIndex = 45
        Button276.Text = "Button276"
        Button276.UseVisualStyleBackColor = False
        ' 
        ' Button277
        ' 
        Button277.BackColor = System.Drawing.Color.MediumSeaGreen
        Button277.Location = New System.Drawing.Point(445, 5)
        Button277.Name = "Button277"
        Button277.Size = New System.Drawing.Size(80, 50)
        Button277.TabIndex = 44
        Button277.Text = "Button277"
        Button277.UseVisualStyleBackColor = False
        ' 
        ' Button278
        ' 
        Button278.BackColor = System.Drawing.Color.MediumSeaGreen
        Button278.Location = New System.Drawing.Point(445, 55)
        Button278.Name = "Button278"
        Button278.Size = New System.Drawing.Size(80, 50)
        Button278.TabIndex = 43
        Button278.Text = "Button278"
        Button278.UseVisualStyleBackColor = False
        ' 
        ' Button279
        ' 
        Button279.BackColor = System.Drawing.Color.MediumSeaGreen
        Button279.Location = New System.Drawing.Point(445, 105)
        Button279.Name = "Button279"
        Button279.Size = New System.Drawing.Size(80, 50)
        Button279.TabIndex = 42
        Button279.Text = "Button279"
        Button279.UseVisualStyleBackColor = False
        ' 
        ' Button280
        ' 
        Button280.BackColor = System.Drawing.Color.MediumSeaGreen
        Button280.Location = New System.Drawing.Point(445, 155)
        Button280.Name = "Button280"
        Button280.Size = New System.Drawing.Size(80, 50)
        Button280.TabIndex = 41
        Button280.Text = "Button280"
        Button280.UseVisualStyleBackColor = False
        ' 
        ' Button281
        ' 
        Button281.BackColor = System.Drawing.Color.MediumSeaGreen
        Button281.Location = New System.Drawing.Point(530, 5)
        Button281.Name = "Button281"
        Button281.Size = New System.Drawing.Size(80, 50)
        Button281.TabIndex = 40
        Button281.Text = "Button281"
        Button281.UseVisualStyleBackColor = False
        ' 
        ' Button282
        ' 
        Button282.BackColor = System.Drawing.Color.MediumSeaGreen
        Button282.Location = New System.Drawing.Point(530, 55)
        Button282.Name = "Button282"
        Button282.Size = New System.Drawing.Size(80, 50)
        Button282.TabIndex = 39
        Button282.Text = "Button282"
        Button282.UseVisualStyleBackColor = False
        ' 
        ' Button283
        ' 
        Button283.BackColor = System.Drawing.Color.MediumSeaGreen
        Button283.Location = New System.Drawing.Point(530, 105)
        Button283.Name = "Button283"
        Button283.Size = New System.Drawing.Size(80, 50)
        Button283.TabIndex = 38
        Button283.Text = "Button283"
        Button283.UseVisualStyleBackColor = False
        ' 
        ' Button284
        ' 
        Button284.BackColor = System.Drawing.Color.MediumSeaGreen
        Button284.Location = New System.Drawing.Point(530, 155)
        Button284.Name = "Button284"
        Button284.Size = New System.Drawing.Size(80, 50)
        Button284.TabIndex = 37
        Button284.Text = "Button284"
        Button284.UseVisualStyleBackColor = False
        ' 
        ' Button285
        ' 
        Button285.BackColor = System.Drawing.Color.MediumSeaGreen
        Button285.Location = New System.Drawing.Point(615, 5)
        Button285.Name = "Button285"
        Button285.Size = New System.Drawing.Size(80, 50)
        Button285.TabIndex = 36
        Button285.Text = "Button285"
        Button285.UseVisualStyleBackColor = False
        ' 
        ' Button286
        ' 
        Button286.BackColor = System.Drawing.Color.MediumSeaGreen
        Button286.Location = New System.Drawing.Point(615, 55)
        Button286.Name = "Button286"
        Button286.Size = New System.Drawing.Size(80, 50)
        Button286.TabIndex = 35
        Button286.Text = "Button286"
        Button286.UseVisualStyleBackColor = False
        ' 
        ' Button287
        ' 
        Button287.BackColor = System.Drawing.Color.MediumSeaGreen
        Button287.Location = New System.Drawing.Point(615, 105)
        Button287.Name = "Button287"
        Button287.Size = New System.Drawing.Size(80, 50)
        Button287.TabIndex = 34
        Button287.Text = "Button287"
        Button287.UseVisualStyleBackColor = False
        ' 
        ' Button288
        ' 
        Button288.BackColor = System.Drawing.Color.MediumSeaGreen
        Button288.Location = New System.Drawing.Point(615, 155)
        Button288.Name = "Button288"
        Button288.Size = New System.Drawing.Size(80, 50)
        Button288.TabIndex = 33
        Button288.Text = "Button288"
        Button288.UseVisualStyleBackColor = False
        ' 
        ' Button289
        ' 
        Button289.BackColor = System.Drawing.Color.MediumSeaGreen
        Button289.Location = New System.Drawing.Point(5, 225)
        Button289.Name = "Button289"
        Button289.Size = New System.Drawing.Size(80, 50)
        Button289.TabIndex = 32
        Button289.Text = "Button289"
        Button289.UseVisualStyleBackColor = False
        ' 
        ' Button290
        ' 
        Button290.BackColor = System.Drawing.Color.MediumSeaGreen
        Button290.Location = New System.Drawing.Point(5, 275)
        Button290.Name = "Button290"
        Button290.Size = New System.Drawing.Size(80, 50)
        Button290.TabIndex = 31
        Button290.Text = "Button290"
        Button290.UseVisualStyleBackColor = False
        ' 
        ' Button291
        ' 
        Button291.BackColor = System.Drawing.Color.MediumSeaGreen
        Button291.Location = New System.Drawing.Point(5, 325)
        Button291.Name = "Button291"
        Button291.Size = New System.Drawing.Size(80, 50)
        Button291.TabIndex = 30
        Button291.Text = "Button291"
        Button291.UseVisualStyleBackColor = False
        ' 
        ' Button292
        ' 
        Button292.BackColor = System.Drawing.Color.MediumSeaGreen
        Button292.Location = New System.Drawing.Point(5, 375)
        Button292.Name = "Button292"
        Button292.Size = New System.Drawing.Size(80, 50)
        Button292.TabIndex = 29
        Button292.Text = "Button292"
        Button292.UseVisualStyleBackColor = False
        ' 
        ' Button293
        ' 
        Button293.BackColor = System.Drawing.Color.MediumSeaGreen
        Button293.Location = New System.Drawing.Point(90, 225)
        Button293.Name = "Button293"
        Button293.Size = New System.Drawing.Size(80, 50)
        Button293.TabIndex = 28
        Button293.Text = "Button293"
        Button293.UseVisualStyleBackColor = False
        ' 
        ' Button294
        ' 
        Button294.BackColor = System.Drawing.Color.MediumSeaGreen
        Button294.Location = New System.Drawing.Point(90, 275)
        Button294.Name = "Button294"
        Button294.Size = New System.Drawing.Size(80, 50)
        Button294.TabIndex = 27
        Button294.Text = "Button294"
        Button294.UseVisualStyleBackColor = False
        ' 
        ' Button295
        ' 
        Button295.BackColor = System.Drawing.Color.MediumSeaGreen
        Button295.Location = New System.Drawing.Point(90, 325)
        Button295.Name = "Button295"
        Button295.Size = New System.Drawing.Size(80, 50)
        Button295.TabIndex = 26
        Button295.Text = "Button295"
        Button295.UseVisualStyleBackColor = False
        ' 
        ' Button296
        ' 
        Button296.BackColor = System.Drawing.Color.MediumSeaGreen
        Button296.Location = New System.Drawing.Point(90, 375)
        Button296.Name = "Button296"
        Button296.Size = New System.Drawing.Size(80, 50)
        Button296.TabIndex = 25
        Button296.Text = "Button296"
        Button296.UseVisualStyleBackColor = False
        ' 
        ' Button297
        ' 
        Button297.BackColor = System.Drawing.Color.MediumSeaGreen
        Button297.Location = New System.Drawing.Point(175, 225)
        Button297.Name = "Button297"
        Button297.Size = New System.Drawing.Size(80, 50)
        Button297.TabIndex = 24
        Button297.Text = "Button297"
        Button297.UseVisualStyleBackColor = False
        ' 
        ' Button298
        ' 
        Button298.BackColor = System.Drawing.Color.MediumSeaGreen
        Button298.Location = New System.Drawing.Point(175, 275)
        Button298.Name = "Button298"
        Button298.Size = New System.Drawing.Size(80, 50)
        Button298.TabIndex = 23
        Button298.Text = "Button298"
        Button298.UseVisualStyleBackColor = False
        ' 
        ' Button299
        ' 
        Button299.BackColor = System.Drawing.Color.MediumSeaGreen
        Button299.Location = New System.Drawing.Point(175, 325)
        Button299.Name = "Button299"
        Button299.Size = New System.Drawing.Size(80, 50)
        Button299.TabIndex = 22
        Button299.Text = "Button299"
        Button299.UseVisualStyleBackColor = False
        ' 
        ' Button300
        ' 
        Button300.BackColor = System.Drawing.Color.MediumSeaGreen
        Button300.Location = New System.Drawing.Point(175, 375)
        Button300.Name = "Button300"
        Button300.Size = New System.Drawing.Size(80, 50)
        Button300.TabIndex = 21
        Button300.Text = "Button300"
        Button300.UseVisualStyleBackColor = False
        ' 
        ' Button301
        ' 
        Button301.BackColor = System.Drawing.Color.MediumSeaGreen
        Button301.Location = New System.Drawing.Point(260, 225)
        Button301.Name = "Button301"
        Button301.Size = New System.Drawing.Size(80, 50)
        Button301.TabIndex = 20
        Button301.Text = "Button301"
        Button301.UseVisualStyleBackColor = False
        ' 
        ' Button302
        ' 
        Button302.BackColor = System.Drawing.Color.MediumSeaGreen
        Button302.Location = New System.Drawing.Point(260, 275)
        Button302.Name = "Button302"
        Button302.Size = New System.Drawing.Size(80, 50)
        Button302.TabIndex = 19
        Button302.Text = "Button302"
        Button302.UseVisualStyleBackColor = False
        ' 
        ' Button303
        ' 
        Button303.BackColor = System.Drawing.Color.MediumSeaGreen
        Button303.Location = New System.Drawing.Point(260, 325)
        Button303.Name = "Button303"
        Button303.Size = New System.Drawing.Size(80, 50)
        Button303.TabIndex = 18
        Button303.Text = "Button303"
        Button303.UseVisualStyleBackColor = False
        ' 
        ' Button304
        ' 
        Button304.BackColor = System.Drawing.Color.MediumSeaGreen
        Button304.Location = New System.Drawing.Point(260, 375)
        Button304.Name = "Button304"
        Button304.Size = New System.Drawing.Size(80, 50)
        Button304.TabIndex = 17
        Button304.Text = "Button304"
        Button304.UseVisualStyleBackColor = False
        ' 
        ' Button305
        ' 
        Button305.BackColor = System.Drawing.Color.MediumSeaGreen
        Button305.Location = New System.Drawing.Point(360, 225)
        Button305.Name = "Button305"
        Button305.Size = New System.Drawing.Size(80, 50)
        Button305.TabIndex = 16
        Button305.Text = "Button305"
        Button305.UseVisualStyleBackColor = False
        ' 
        ' Button306
        ' 
        Button306.BackColor = System.Drawing.Color.MediumSeaGreen
        Button306.Location = New System.Drawing.Point(360, 275)
        Button306.Name = "Button306"
        Button306.Size = New System.Drawing.Size(80, 50)
        Button306.TabIndex = 15
        Button306.Text = "Button306"
        Button306.UseVisualStyleBackColor = False
        ' 
        ' Button307
        ' 
        Button307.BackColor = System.Drawing.Color.MediumSeaGreen
        Button307.Location = New System.Drawing.Point(360, 325)
        Button307.Name = "Button307"
        Button307.Size = New System.Drawing.Size(80, 50)
        Button307.TabIndex = 14
        Button307.Text = "Button307"
        Button307.UseVisualStyleBackColor = False
        ' 
        ' Button308
        ' 
        Button308.BackColor = System.Drawing.Color.MediumSeaGreen
        Button308.Location = New System.Drawing.Point(360, 375)
        Button308.Name = "Button308"
        Button308.Size = New System.Drawing.Size(80, 50)
        Button308.TabIndex = 13
        Button308.Text = "Button308"
        Button308.UseVisualStyleBackColor = False
        ' 
        ' Button309
        ' 
        Button309.BackColor = System.Drawing.Color.MediumSeaGreen
        Button309.Location = New System.Drawing.Point(445, 225)
        Button309.Name = "Button309"
        Button309.Size = New System.Drawing.Size(80, 50)
        Button309.TabIndex = 12
        Button309.Text = "Button309"
        Button309.UseVisualStyleBackColor = False
        ' 
        ' Button310
        ' 
        Button310.BackColor = System.Drawing.Color.MediumSeaGreen
        Button310.Location = New System.Drawing.Point(445, 275)
        Button310.Name = "Button310"
        Button310.Size = New System.Drawing.Size(80, 50)
        Button310.TabIndex = 11
        Button310.Text = "Button310"
        Button310.UseVisualStyleBackColor = False
        ' 
        ' Button311
        ' 
        Button311.BackColor = System.Drawing.Color.MediumSeaGreen
        Button311.Location = New System.Drawing.Point(445, 325)
        Button311.Name = "Button311"
        Button311.Size = New System.Drawing.Size(80, 50)
        Button311.TabIndex = 10
        Button311.Text = "Button311"
        Button311.UseVisualStyleBackColor = False
        ' 
        ' Button312
        ' 
        Button312.BackColor = System.Drawing.Color.MediumSeaGreen
        Button312.Location = New System.Drawing.Point(445, 375)
        Button312.Name = "Button312"
        Button312.Size = New System.Drawing.Size(80, 50)
        Button312.TabIndex = 9
        Button312.Text = "Button312"
        Button312.UseVisualStyleBackColor = False
        ' 
        ' Button313
        ' 
        Button313.BackColor = System.Drawing.Color.MediumSeaGreen
        Button313.Location = New System.Drawing.Point(530, 225)
        Button313.Name = "Button313"
        Button313.Size = New System.Drawing.Size(80, 50)
        Button313.TabIndex = 8
        Button313.Text = "Button313"
        Button313.UseVisualStyleBackColor = False
        ' 
        ' Button314
        ' 
        Button314.BackColor = System.Drawing.Color.MediumSeaGreen
        Button314.Location = New System.Drawing.Point(530, 275)
        Button314.Name = "Button314"
        Button314.Size = New System.Drawing.Size(80, 50)
        Button314.TabIndex = 7
        Button314.Text = "Button314"
        Button314.UseVisualStyleBackColor = False
        ' 
        ' Button315
        ' 
        Button315.BackColor = System.Drawing.Color.MediumSeaGreen
        Button315.Location = New System.Drawing.Point(530, 325)
        Button315.Name = "Button315"
        Button315.Size = New System.Drawing.Size(80, 50)
        Button315.TabIndex = 6
        Button315.Text = "Button315"
        Button315.UseVisualStyleBackColor = False
        ' 
        ' Button316
        ' 
        Button316.BackColor = System.Drawing.Color.MediumSeaGreen
        Button316.Location = New System.Drawing.Point(530, 375)
        Button316.Name = "Button316"
        Button316.Size = New System.Drawing.Size(80, 50)
        Button316.TabIndex = 5
        Button316.Text = "Button316"
        Button316.UseVisualStyleBackColor = False
        ' 
        ' Button317
        ' 
        Button317.BackColor = System.Drawing.Color.MediumSeaGreen
        Button317.Location = New System.Drawing.Point(615, 225)
        Button317.Name = "Button317"
        Button317.Size = New System.Drawing.Size(80, 50)
        Button317.TabIndex = 4
        Button317.Text = "Button317"
        Button317.UseVisualStyleBackColor = False
        ' 
        ' Button318
        ' 
        Button318.BackColor = System.Drawing.Color.MediumSeaGreen
        Button318.Location = New System.Drawing.Point(615, 275)
        Button318.Name = "Button318"
        Button318.Size = New System.Drawing.Size(80, 50)
        Button318.TabIndex = 3
        Button318.Text = "Button318"
        Button318.UseVisualStyleBackColor = False
        ' 
        ' Button319
        ' 
        Button319.BackColor = System.Drawing.Color.MediumSeaGreen
        Button319.Location = New System.Drawing.Point(615, 325)
        Button319.Name = "Button319"
        Button319.Size = New System.Drawing.Size(80, 50)
        Button319.TabIndex = 2
        Button319.Text = "Button319"
        Button319.UseVisualStyleBackColor = False
        ' 
        ' Button320
        ' 
        Button320.BackColor = System.Drawing.Color.MediumSeaGreen
        Button320.Location = New System.Drawing.Point(615, 375)
        Button320.Name = "Button320"
        Button320.Size = New System.Drawing.Size(80, 50)
        Button320.TabIndex = 0
        Button320.Text = "Button320"
        Button320.UseVisualStyleBackColor = False
        ' 
        ' TabPage_Coil_321_384
        ' 
        TabPage_Coil_321_384.Controls.Add(GroupBox6)
        TabPage_Coil_321_384.Location = New System.Drawing.Point(4, 29)
        TabPage_Coil_321_384.Name = "TabPage_Coil_321_384"
        TabPage_Coil_321_384.Size = New System.Drawing.Size(776, 448)
        TabPage_Coil_321_384.TabIndex = 14
        TabPage_Coil_321_384.Text = "群組   65 ~ 127"
        TabPage_Coil_321_384.UseVisualStyleBackColor = True
        ' 
        ' GroupBox6
        ' 
        GroupBox6.Controls.Add(Button321)
        GroupBox6.Controls.Add(Button381)
        GroupBox6.Controls.Add(Button322)
        GroupBox6.Controls.Add(Button323)
        GroupBox6.Controls.Add(Button324)
        GroupBox6.Controls.Add(Button325)
        GroupBox6.Controls.Add(Button326)
        GroupBox6.Controls.Add(Button327)
        GroupBox6.Controls.Add(Button328)
        GroupBox6.Controls.Add(Button329)
        GroupBox6.Controls.Add(Button330)
        GroupBox6.Controls.Add(Button331)
        GroupBox6.Controls.Add(Button332)
        GroupBox6.Controls.Add(Button333)
        GroupBox6.Controls.Add(Button334)
        GroupBox6.Controls.Add(Button335)
        GroupBox6.Controls.Add(Button336)
        GroupBox6.Controls.Add(Button337)
        GroupBox6.Controls.Add(Button338)
        GroupBox6.Controls.Add(Button339)
        GroupBox6.Controls.Add(Button340)
        GroupBox6.Controls.Add(Button341)
        GroupBox6.Controls.Add(Button342)
        GroupBox6.Controls.Add(Button343)
        GroupBox6.Controls.Add(Button344)
        GroupBox6.Controls.Add(Button345)
        GroupBox6.Controls.Add(Button346)
        GroupBox6.Controls.Add(Button347)
        GroupBox6.Controls.Add(Button348)
        GroupBox6.Controls.Add(Button349)
        GroupBox6.Controls.Add(Button350)
        GroupBox6.Controls.Add(Button351)
        GroupBox6.Controls.Add(Button352)
        GroupBox6.Controls.Add(Button353)
        GroupBox6.Controls.Add(Button354)
        GroupBox6.Controls.Add(Button355)
        GroupBox6.Controls.Add(Button356)
        GroupBox6.Controls.Add(Button357)
        GroupBox6.Controls.Add(Button358)
        GroupBox6.Controls.Add(Button359)
        GroupBox6.Controls.Add(Button360)
        GroupBox6.Controls.Add(Button361)
        GroupBox6.Controls.Add(Button362)
        GroupBox6.Controls.Add(Button363)
        GroupBox6.Controls.Add(Button364)
        GroupBox6.Controls.Add(Button365)
        GroupBox6.Controls.Add(Button366)
        GroupBox6.Controls.Add(Button367)
        GroupBox6.Controls.Add(Button368)
        GroupBox6.Controls.Add(Button369)
        GroupBox6.Controls.Add(Button370)
        GroupBox6.Controls.Add(Button371)
        GroupBox6.Controls.Add(Button372)
        GroupBox6.Controls.Add(Button373)
        GroupBox6.Controls.Add(Button374)
        GroupBox6.Controls.Add(Button375)
        GroupBox6.Controls.Add(Button376)
        GroupBox6.Controls.Add(Button377)
        GroupBox6.Controls.Add(Button378)
        GroupBox6.Controls.Add(Button379)
        GroupBox6.Controls.Add(Button380)
        GroupBox6.Controls.Add(Button382)
        GroupBox6.Controls.Add(Button383)
        GroupBox6.Controls.Add(Button384)
        GroupBox6.Location = New System.Drawing.Point(0, 0)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(700, 430)
        GroupBox6.TabIndex = 3
        GroupBox6.TabStop = False
        ' 
        ' Button321
        ' 
        Button321.BackColor = System.Drawing.Color.MediumSeaGreen
        Button321.Location = New System.Drawing.Point(5, 5)
        Button321.Name = "Button321"
        Button321.Size = New System.Drawing.Size(80, 50)
        Button321.TabIndex = 64
        Button321.Text = "Button321"
        Button321.UseVisualStyleBackColor = False
        ' 
        ' Button381
        ' 
        Button381.BackColor = System.Drawing.Color.MediumSeaGreen
        Button381.Location = New System.Drawing.Point(614, 233)
        Button381.Name = "Button381"
        Button381.Size = New System.Drawing.Size(80, 50)
        Button381.TabIndex = 4
        Button381.Text = "Button381"
        Button381.UseVisualStyleBackColor = False
        ' 
        ' Button322
        ' 
        Button322.BackColor = System.Drawing.Color.MediumSeaGreen
        Button322.Location = New System.Drawing.Point(4, 55)
        Button322.Name = "Button322"
        Button322.Size = New System.Drawing.Size(80, 50)
        Button322.TabIndex = 63
        Button322.Text = "Button322"
        Button322.UseVisualStyleBackColor = False
        ' 
        ' Button323
        ' 
        Button323.BackColor = System.Drawing.Color.MediumSeaGreen
        Button323.Location = New System.Drawing.Point(4, 105)
        Button323.Name = "Button323"
        Button323.Size = New System.Drawing.Size(80, 50)
        Button323.TabIndex = 62
        Button323.Text = "Button323"
        Button323.UseVisualStyleBackColor = False
        ' 
        ' Button324
        ' 
        Button324.BackColor = System.Drawing.Color.MediumSeaGreen
        Button324.Location = New System.Drawing.Point(5, 155)
        Button324.Name = "Button324"
        Button324.Size = New System.Drawing.Size(80, 50)
        Button324.TabIndex = 61
        Button324.Text = "Button324"
        Button324.UseVisualStyleBackColor = False
        ' 
        ' Button325
        ' 
        Button325.BackColor = System.Drawing.Color.MediumSeaGreen
        Button325.Location = New System.Drawing.Point(90, 5)
        Button325.Name = "Button325"
        Button325.Size = New System.Drawing.Size(80, 50)
        Button325.TabIndex = 60
        Button325.Text = "Button325"
        Button325.UseVisualStyleBackColor = False
        ' 
        ' Button326
        ' 
        Button326.BackColor = System.Drawing.Color.MediumSeaGreen
        Button326.Location = New System.Drawing.Point(90, 55)
        Button326.Name = "Button326"
        Button326.Size = New System.Drawing.Size(80, 50)
        Button326.TabIndex = 59
        Button326.Text = "Button326"
        Button326.UseVisualStyleBackColor = False
        ' 
        ' Button327
        ' 
        Button327.BackColor = System.Drawing.Color.MediumSeaGreen
        Button327.Location = New System.Drawing.Point(90, 105)
        Button327.Name = "Button327"
        Button327.Size = New System.Drawing.Size(80, 50)
        Button327.TabIndex = 58
        Button327.Text = "Button327"
        Button327.UseVisualStyleBackColor = False
        ' 
        ' Button328
        ' 
        Button328.BackColor = System.Drawing.Color.MediumSeaGreen
        Button328.Location = New System.Drawing.Point(90, 155)
        Button328.Name = "Button328"
        Button328.Size = New System.Drawing.Size(80, 50)
        Button328.TabIndex = 57
        Button328.Text = "Button328"
        Button328.UseVisualStyleBackColor = False
        ' 
        ' Button329
        ' 
        Button329.BackColor = System.Drawing.Color.MediumSeaGreen
        Button329.Location = New System.Drawing.Point(175, 5)
        Button329.Name = "Button329"
        Button329.Size = New System.Drawing.Size(80, 50)
        Button329.TabIndex = 56
        Button329.Text = "Button329"
        Button329.UseVisualStyleBackColor = False
        ' 
        ' Button330
        ' 
        Button330.BackColor = System.Drawing.Color.MediumSeaGreen
        Button330.Location = New System.Drawing.Point(175, 55)
        Button330.Name = "Button330"
        Button330.Size = New System.Drawing.Size(80, 50)
        Button330.TabIndex = 55
        Button330.Text = "Button330"
        Button330.UseVisualStyleBackColor = False
        ' 
        ' Button331
        ' 
        Button331.BackColor = System.Drawing.Color.MediumSeaGreen
        Button331.Location = New System.Drawing.Point(175, 105)
        Button331.Name = "Button331"
        Button331.Size = New System.Drawing.Size(80, 50)
        Button331.TabIndex = 54
        Button331.Text = "Button331"
        Button331.UseVisualStyleBackColor = False
        ' 
        ' Button332
        ' 
        Button332.BackColor = System.Drawing.Color.MediumSeaGreen
        Button332.Location = New System.Drawing.Point(175, 155)
        Button332.Name = "Button332"
        Button332.Size = New System.Drawing.Size(80, 50)
        Button332.TabIndex = 53
        Button332.Text = "Button332"
        Button332.UseVisualStyleBackColor = False
        ' 
        ' Button333
        ' 
        Button333.BackColor = System.Drawing.Color.MediumSeaGreen
        Button333.Location = New System.Drawing.Point(260, 5)
        Button333.Name = "Button333"
        Button333.Size = New System.Drawing.Size(80, 50)
        Button333.TabIndex = 52
        Button333.Text = "Button333"
        Button333.UseVisualStyleBackColor = False
        ' 
        ' Button334
        ' 
        Button334.BackColor = System.Drawing.Color.MediumSeaGreen
        Button334.Location = New System.Drawing.Point(260, 55)
        Button334.Name = "Button334"
        Button334.Size = New System.Drawing.Size(80, 50)
        Button334.TabIndex = 51
        Button334.Text = "Button334"
        Button334.UseVisualStyleBackColor = False
        ' 
        ' Button335
        ' 
        Button335.BackColor = System.Drawing.Color.MediumSeaGreen
        Button335.Location = New System.Drawing.Point(260, 105)
        Button335.Name = "Button335"
        Button335.Size = New System.Drawing.Size(80, 50)
        Button335.TabIndex = 50
        Button335.Text = "Button335"
        Button335.UseVisualStyleBackColor = False
        ' 
        ' Button336
        ' 
        Button336.BackColor = System.Drawing.Color.MediumSeaGreen
        Button336.Location = New System.Drawing.Point(260, 155)
        Button336.Name = "Button336"
        Button336.Size = New System.Drawing.Size(80, 50)
        Button336.TabIndex = 49
        Button336.Text = "Button336"
        Button336.UseVisualStyleBackColor = False
        ' 
        ' Button337
        ' 
        Button337.BackColor = System.Drawing.Color.MediumSeaGreen
        Button337.Location = New System.Drawing.Point(360, 5)
        Button337.Name = "Button337"
        Button337.Size = New System.Drawing.Size(80, 50)
        Button337.TabIndex = 48
        Button337.Text = "Button337"
        Button337.UseVisualStyleBackColor = False
        ' 
        ' Button338
        ' 
        Button338.BackColor = System.Drawing.Color.MediumSeaGreen
        Button338.Location = New System.Drawing.Point(360, 55)
        Button338.Name = "Button338"
        Button338.Size = New System.Drawing.Size(80, 50)
        Button338.TabIndex = 47
        Button338.Text = "Button338"
        Button338.UseVisualStyleBackColor = False
        ' 
        ' Button339
        ' 
        Button339.BackColor = System.Drawing.Color.MediumSeaGreen
        Button339.Location = New System.Drawing.Point(360, 105)
        Button339.Name = "Button339"
        Button339.Size = New System.Drawing.Size(80, 50)
        Button339.TabIndex = 46
        Button339.Text = "Button339"
        Button339.UseVisualStyleBackColor = False
        ' 
        ' Button340
        ' 
        Button340.BackColor = System.Drawing.Color.MediumSeaGreen
        Button340.Location = New System.Drawing.Point(360, 155)
        Button340.Name = "Button340"
        Button340.Size = New System.Drawing.Size(80, 50)
        Button340.TabIndex = 45
        Button340.Text = "Button340"
        Button340.UseVisualStyleBackColor = False
        ' 
        ' Button341
        ' 
        Button341.BackColor = System.Drawing.Color.MediumSeaGreen
        Button341.Location = New System.Drawing.Point(445, 5)
        Button341.Name = "Button341"
        Button341.Size = New System.Drawing.Size(80, 50)
        Button341.TabIndex = 44
        Button341.Text = "Button341"
        Button341.UseVisualStyleBackColor = False
        ' 
        ' Button342
        ' 
        Button342.BackColor = System.Drawing.Color.MediumSeaGreen
        Button342.Location = New System.Drawing.Point(445, 55)
        Button342.Name = "Button342"
        Button342.Size = New System.Drawing.Size(80, 50)
        Button342.TabIndex = 43
        Button342.Text = "Button342"
        Button342.UseVisualStyleBackColor = False
        ' 
        ' Button343
        ' 
        Button343.BackColor = System.Drawing.Color.MediumSeaGreen
        Button343.Location = New System.Drawing.Point(445, 105)
        Button343.Name = "Button343"
        Button343.Size = New System.Drawing.Size(80, 50)
        Button343.TabIndex = 42
        Button343.Text = "Button343"
        Button343.UseVisualStyleBackColor = False
        ' 
        ' Button344
        ' 
        Button344.BackColor = System.Drawing.Color.MediumSeaGreen
        Button344.Location = New System.Drawing.Point(445, 155)
        Button344.Name = "Button344"
        Button344.Size = New System.Drawing.Size(80, 50)
        Button344.TabIndex = 41
        Button344.Text = "Button344"
        Button344.UseVisualStyleBackColor = False
        ' 
        ' Button345
        ' 
        Button345.BackColor = System.Drawing.Color.MediumSeaGreen
        Button345.Location = New System.Drawing.Point(530, 5)
        Button345.Name = "Button345"
        Button345.Size = New System.Drawing.Size(80, 50)
        Button345.TabIndex = 40
        Button345.Text = "Button345"
        Button345.UseVisualStyleBackColor = False
        ' 
        ' Button346
        ' 
        Button346.BackColor = System.Drawing.Color.MediumSeaGreen
        Button346.Location = New System.Drawing.Point(530, 55)
        Button346.Name = "Button346"
        Button346.Size = New System.Drawing.Size(80, 50)
        Button346.TabIndex = 39
        Button346.Text = "Button346"
        Button346.UseVisualStyleBackColor = False
        ' 
        ' Button347
        ' 
        Button347.BackColor = System.Drawing.Color.MediumSeaGreen
        Button347.Location = New System.Drawing.Point(530, 105)
        Button347.Name = "Button347"
        Button347.Size = New System.Drawing.Size(80, 50)
        Button347.TabIndex = 38
        Button347.Text = "Button347"
        Button347.UseVisualStyleBackColor = False
        ' 
        ' Button348
        ' 
        Button348.BackColor = System.Drawing.Color.MediumSeaGreen
        Button348.Location = New System.Drawing.Point(530, 155)
        Button348.Name = "Button348"
        Button348.Size = New System.Drawing.Size(80, 50)
        Button348.TabIndex = 37
        Button348.Text = "Button348"
        Button348.UseVisualStyleBackColor = False
        ' 
        ' Button349
        ' 
        Button349.BackColor = System.Drawing.Color.MediumSeaGreen
        Button349.Location = New System.Drawing.Point(615, 5)
        Button349.Name = "Button349"
        Button349.Size = New System.Drawing.Size(80, 50)
        Button349.TabIndex = 36
        Button349.Text = "Button349"
        Button349.UseVisualStyleBackColor = False
        ' 
        ' Button350
        ' 
        Button350.BackColor = System.Drawing.Color.MediumSeaGreen
        Button350.Location = New System.Drawing.Point(615, 55)
        Button350.Name = "Button350"
        Button350.Size = New System.Drawing.Size(80, 50)
        Button350.TabIndex = 35
        Button350.Text = "Button350"
        Button350.UseVisualStyleBackColor = False
        ' 
        ' Button351
        ' 
        Button351.BackColor = System.Drawing.Color.MediumSeaGreen
        Button351.Location = New System.Drawing.Point(615, 105)
        Button351.Name = "Button351"
        Button351.Size = New System.Drawing.Size(80, 50)
        Button351.TabIndex = 34
        Button351.Text = "Button351"
        Button351.UseVisualStyleBackColor = False
        ' 
        ' Button352
        ' 
        Button352.BackColor = System.Drawing.Color.MediumSeaGreen
        Button352.Location = New System.Drawing.Point(615, 155)
        Button352.Name = "Button352"
        Button352.Size = New System.Drawing.Size(80, 50)
        Button352.TabIndex = 33
        Button352.Text = "Button352"
        Button352.UseVisualStyleBackColor = False
        ' 
        ' Button353
        ' 
        Button353.BackColor = System.Drawing.Color.MediumSeaGreen
        Button353.Location = New System.Drawing.Point(5, 233)
        Button353.Name = "Button353"
        Button353.Size = New System.Drawing.Size(80, 50)
        Button353.TabIndex = 32
        Button353.Text = "Button353"
        Button353.UseVisualStyleBackColor = False
        ' 
        ' Button354
        ' 
        Button354.BackColor = System.Drawing.Color.MediumSeaGreen
        Button354.Location = New System.Drawing.Point(6, 275)
        Button354.Name = "Button354"
        Button354.Size = New System.Drawing.Size(80, 50)
        Button354.TabIndex = 31
        Button354.Text = "Button354"
        Button354.UseVisualStyleBackColor = False
        ' 
        ' Button355
        ' 
        Button355.BackColor = System.Drawing.Color.MediumSeaGreen
        Button355.Location = New System.Drawing.Point(5, 325)
        Button355.Name = "Button355"
        Button355.Size = New System.Drawing.Size(80, 50)
        Button355.TabIndex = 30
        Button355.Text = "Button355"
        Button355.UseVisualStyleBackColor = False
        ' 
        ' Button356
        ' 
        Button356.BackColor = System.Drawing.Color.MediumSeaGreen
        Button356.Location = New System.Drawing.Point(5, 375)
        Button356.Name = "Button356"
        Button356.Size = New System.Drawing.Size(80, 50)
        Button356.TabIndex = 29
        Button356.Text = "Button356"
        Button356.UseVisualStyleBackColor = False
        ' 
        ' Button357
        ' 
        Button357.BackColor = System.Drawing.Color.MediumSeaGreen
        Button357.Location = New System.Drawing.Point(89, 233)
        Button357.Name = "Button357"
        Button357.Size = New System.Drawing.Size(80, 50)
        Button357.TabIndex = 28
        Button357.Text = "Button357"
        Button357.UseVisualStyleBackColor = False
        ' 
        ' Button358
        ' 
        Button358.BackColor = System.Drawing.Color.MediumSeaGreen
        Button358.Location = New System.Drawing.Point(90, 275)
        Button358.Name = "Button358"
        Button358.Size = New System.Drawing.Size(80, 50)
        Button358.TabIndex = 27
        Button358.Text = "Button358"
        Button358.UseVisualStyleBackColor = False
        ' 
        ' Button359
        ' 
        Button359.BackColor = System.Drawing.Color.MediumSeaGreen
        Button359.Location = New System.Drawing.Point(90, 325)
        Button359.Name = "Button359"
        Button359.Size = New System.Drawing.Size(80, 50)
        Button359.TabIndex = 26
        Button359.Text = "Button359"
        Button359.UseVisualStyleBackColor = False
        ' 
        ' Button360
        ' 
        Button360.BackColor = System.Drawing.Color.MediumSeaGreen
        Button360.Location = New System.Drawing.Point(90, 375)
        Button360.Name = "Button360"
        Button360.Size = New System.Drawing.Size(80, 50)
        Button360.TabIndex = 25
        Button360.Text = "Button360"
        Button360.UseVisualStyleBackColor = False
        ' 
        ' Button361
        ' 
        Button361.BackColor = System.Drawing.Color.MediumSeaGreen
        Button361.Location = New System.Drawing.Point(174, 233)
        Button361.Name = "Button361"
        Button361.Size = New System.Drawing.Size(80, 50)
        Button361.TabIndex = 24
        Button361.Text = "Button361"
        Button361.UseVisualStyleBackColor = False
        ' 
        ' Button362
        ' 
        Button362.BackColor = System.Drawing.Color.MediumSeaGreen
        Button362.Location = New System.Drawing.Point(175, 275)
        Button362.Name = "Button362"
        Button362.Size = New System.Drawing.Size(80, 50)
        Button362.TabIndex = 23
        Button362.Text = "Button362"
        Button362.UseVisualStyleBackColor = False
        ' 
        ' Button363
        ' 
        Button363.BackColor = System.Drawing.Color.MediumSeaGreen
        Button363.Location = New System.Drawing.Point(175, 325)
        Button363.Name = "Button363"
        Button363.Size = New System.Drawing.Size(80, 50)
        Button363.TabIndex = 22
        Button363.Text = "Button363"
        Button363.UseVisualStyleBackColor = False
        ' 
        ' Button364
        ' 
        Button364.BackColor = System.Drawing.Color.MediumSeaGreen
        Button364.Location = New System.Drawing.Point(175, 375)
        Button364.Name = "Button364"
        Button364.Size = New System.Drawing.Size(80, 50)
        Button364.TabIndex = 21
        Button364.Text = "Button364"
        Button364.UseVisualStyleBackColor = False
        ' 
        ' Button365
        ' 
        Button365.BackColor = System.Drawing.Color.MediumSeaGreen
        Button365.Location = New System.Drawing.Point(259, 233)
        Button365.Name = "Button365"
        Button365.Size = New System.Drawing.Size(80, 50)
        Button365.TabIndex = 20
        Button365.Text = "Button365"
        Button365.UseVisualStyleBackColor = False
        ' 
        ' Button366
        ' 
        Button366.BackColor = System.Drawing.Color.MediumSeaGreen
        Button366.Location = New System.Drawing.Point(260, 275)
        Button366.Name = "Button366"
        Button366.Size = New System.Drawing.Size(80, 50)
        Button366.TabIndex = 19
        Button366.Text = "Button366"
        Button366.UseVisualStyleBackColor = False
        ' 
        ' Button367
        ' 
        Button367.BackColor = System.Drawing.Color.MediumSeaGreen
        Button367.Location = New System.Drawing.Point(260, 325)
        Button367.Name = "Button367"
        Button367.Size = New System.Drawing.Size(80, 50)
        Button367.TabIndex = 18
        Button367.Text = "Button367"
        Button367.UseVisualStyleBackColor = False
        ' 
        ' Button368
        ' 
        Button368.BackColor = System.Drawing.Color.MediumSeaGreen
        Button368.Location = New System.Drawing.Point(260, 375)
        Button368.Name = "Button368"
        Button368.Size = New System.Drawing.Size(80, 50)
        Button368.TabIndex = 17
        Button368.Text = "Button368"
        Button368.UseVisualStyleBackColor = False
        ' 
        ' Button369
        ' 
        Button369.BackColor = System.Drawing.Color.MediumSeaGreen
        Button369.Location = New System.Drawing.Point(359, 233)
        Button369.Name = "Button369"
        Button369.Size = New System.Drawing.Size(80, 50)
        Button369.TabIndex = 16
        Button369.Text = "Button369"
        Button369.UseVisualStyleBackColor = False
        ' 
        ' Button370
        ' 
        Button370.BackColor = System.Drawing.Color.MediumSeaGreen
        Button370.Location = New System.Drawing.Point(360, 275)
        Button370.Name = "Button370"
        Button370.Size = New System.Drawing.Size(80, 50)
        Button370.TabIndex = 15
        Button370.Text = "Button370"
        Button370.UseVisualStyleBackColor = False
        ' 
        ' Button371
        ' 
        Button371.BackColor = System.Drawing.Color.MediumSeaGreen
        Button371.Location = New System.Drawing.Point(360, 325)
        Button371.Name = "Button371"
        Button371.Size = New System.Drawing.Size(80, 50)
        Button371.TabIndex = 14
        Button371.Text = "Button371"
        Button371.UseVisualStyleBackColor = False

    End Sub
End Class
