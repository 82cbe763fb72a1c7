Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.Button267.Location = New System.Drawing.Point(204, 182)
        Me.Button267.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button267.Name = "Button267"
        Me.Button267.Size = New System.Drawing.Size(78, 60)
        Me.Button267.TabIndex = 54
        Me.Button267.Text = "Button267"
        Me.Button267.UseVisualStyleBackColor = False
        '
        'Button268
        '
        Me.Button268.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button268.Location = New System.Drawing.Point(286, 182)
        Me.Button268.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button268.Name = "Button268"
        Me.Button268.Size = New System.Drawing.Size(78, 60)
        Me.Button268.TabIndex = 53
        Me.Button268.Text = "Button268"
        Me.Button268.UseVisualStyleBackColor = False
        '
        'Button269
        '
        Me.Button269.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button269.Location = New System.Drawing.Point(39, 248)
        Me.Button269.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button269.Name = "Button269"
        Me.Button269.Size = New System.Drawing.Size(78, 60)
        Me.Button269.TabIndex = 52
        Me.Button269.Text = "Button269"
        Me.Button269.UseVisualStyleBackColor = False
        '
        'Button270
        '
        Me.Button270.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button270.Location = New System.Drawing.Point(121, 248)
        Me.Button270.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button270.Name = "Button270"
        Me.Button270.Size = New System.Drawing.Size(78, 60)
        Me.Button270.TabIndex = 51
        Me.Button270.Text = "Button270"
        Me.Button270.UseVisualStyleBackColor = False
        '
        'Button271
        '
        Me.Button271.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button271.Location = New System.Drawing.Point(204, 248)
        Me.Button271.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button271.Name = "Button271"
        Me.Button271.Size = New System.Drawing.Size(78, 60)
        Me.Button271.TabIndex = 50
        Me.Button271.Text = "Button271"
        Me.Button271.UseVisualStyleBackColor = False
        '
        'Button272
        '
        Me.Button272.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button272.Location = New System.Drawing.Point(286, 248)
        Me.Button272.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button272.Name = "Button272"
        Me.Button272.Size = New System.Drawing.Size(78, 60)
        Me.Button272.TabIndex = 49
        Me.Button272.Text = "Button272"
        Me.Button272.UseVisualStyleBackColor = False
        '
        'Button273
        '
        Me.Button273.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button273.Location = New System.Drawing.Point(409, 50)
        Me.Button273.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button273.Name = "Button273"
        Me.Button273.Size = New System.Drawing.Size(78, 60)
        Me.Button273.TabIndex = 48
        Me.Button273.Text = "Button273"
        Me.Button273.UseVisualStyleBackColor = False
        '
        'Button274
        '
        Me.Button274.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button274.Location = New System.Drawing.Point(492, 50)
        Me.Button274.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button274.Name = "Button274"
        Me.Button274.Size = New System.Drawing.Size(78, 60)
        Me.Button274.TabIndex = 47
        Me.Button274.Text = "Button274"
        Me.Button274.UseVisualStyleBackColor = False
        '
        'Button275
        '
        Me.Button275.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button275.Location = New System.Drawing.Point(574, 50)
        Me.Button275.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button275.Name = "Button275"
        Me.Button275.Size = New System.Drawing.Size(78, 60)
        Me.Button275.TabIndex = 46
        Me.Button275.Text = "Button275"
        Me.Button275.UseVisualStyleBackColor = False
        '
        'Button276
        '
        Me.Button276.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button276.Location = New System.Drawing.Point(656, 50)
        Me.Button276.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button276.Name = "Button276"
        Me.Button276.Size = New System.Drawing.Size(78, 60)
        Me.Button276.TabIndex = 45
        Me.Button276.Text = "Button276"
        Me.Button276.UseVisualStyleBackColor = False
        '
        'Button277
        '
        Me.Button277.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button277.Location = New System.Drawing.Point(409, 116)
        Me.Button277.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button277.Name = "Button277"
        Me.Button277.Size = New System.Drawing.Size(78, 60)
        Me.Button277.TabIndex = 44
        Me.Button277.Text = "Button277"
        Me.Button277.UseVisualStyleBackColor = False
        '
        'Button278
        '
        Me.Button278.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button278.Location = New System.Drawing.Point(492, 116)
        Me.Button278.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button278.Name = "Button278"
        Me.Button278.Size = New System.Drawing.Size(78, 60)
        Me.Button278.TabIndex = 43
        Me.Button278.Text = "Button278"
        Me.Button278.UseVisualStyleBackColor = False
        '
        'Button279
        '
        Me.Button279.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button279.Location = New System.Drawing.Point(574, 116)
        Me.Button279.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button279.Name = "Button279"
        Me.Button279.Size = New System.Drawing.Size(78, 60)
        Me.Button279.TabIndex = 42
        Me.Button279.Text = "Button279"
        Me.Button279.UseVisualStyleBackColor = False
        '
        'Button280
        '
        Me.Button280.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button280.Location = New System.Drawing.Point(656, 116)
        Me.Button280.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button280.Name = "Button280"
        Me.Button280.Size = New System.Drawing.Size(78, 60)
        Me.Button280.TabIndex = 41
        Me.Button280.Text = "Button280"
        Me.Button280.UseVisualStyleBackColor = False
        '
        'Button281
        '
        Me.Button281.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button281.Location = New System.Drawing.Point(409, 182)
        Me.Button281.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button281.Name = "Button281"
        Me.Button281.Size = New System.Drawing.Size(78, 60)
        Me.Button281.TabIndex = 40
        Me.Button281.Text = "Button281"
        Me.Button281.UseVisualStyleBackColor = False
        '
        'Button282
        '
        Me.Button282.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button282.Location = New System.Drawing.Point(492, 182)
        Me.Button282.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button282.Name = "Button282"
        Me.Button282.Size = New System.Drawing.Size(78, 60)
        Me.Button282.TabIndex = 39
        Me.Button282.Text = "Button282"
        Me.Button282.UseVisualStyleBackColor = False
        '
        'Button283
        '
        Me.Button283.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button283.Location = New System.Drawing.Point(574, 182)
        Me.Button283.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button283.Name = "Button283"
        Me.Button283.Size = New System.Drawing.Size(78, 60)
        Me.Button283.TabIndex = 38
        Me.Button283.Text = "Button283"
        Me.Button283.UseVisualStyleBackColor = False
        '
        'Button284
        '
        Me.Button284.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button284.Location = New System.Drawing.Point(656, 182)
        Me.Button284.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button284.Name = "Button284"
        Me.Button284.Size = New System.Drawing.Size(78, 60)
        Me.Button284.TabIndex = 37
        Me.Button284.Text = "Button284"
        Me.Button284.UseVisualStyleBackColor = False
        '
        'Button285
        '
        Me.Button285.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button285.Location = New System.Drawing.Point(409, 248)
        Me.Button285.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button285.Name = "Button285"
        Me.Button285.Size = New System.Drawing.Size(78, 60)
        Me.Button285.TabIndex = 36
        Me.Button285.Text = "Button285"
        Me.Button285.UseVisualStyleBackColor = False
        '
        'Button286
        '
        Me.Button286.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button286.Location = New System.Drawing.Point(492, 248)
        Me.Button286.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button286.Name = "Button286"
        Me.Button286.Size = New System.Drawing.Size(78, 60)
        Me.Button286.TabIndex = 35
        Me.Button286.Text = "Button286"
        Me.Button286.UseVisualStyleBackColor = False
        '
        'Button287
        '
        Me.Button287.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button287.Location = New System.Drawing.Point(574, 248)
        Me.Button287.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button287.Name = "Button287"
        Me.Button287.Size = New System.Drawing.Size(78, 60)
        Me.Button287.TabIndex = 34
        Me.Button287.Text = "Button287"
        Me.Button287.UseVisualStyleBackColor = False
        '
        'Button288
        '
        Me.Button288.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button288.Location = New System.Drawing.Point(656, 248)
        Me.Button288.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button288.Name = "Button288"
        Me.Button288.Size = New System.Drawing.Size(78, 60)
        Me.Button288.TabIndex = 33
        Me.Button288.Text = "Button288"
        Me.Button288.UseVisualStyleBackColor = False
        '
        'Button289
        '
        Me.Button289.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button289.Location = New System.Drawing.Point(39, 350)
        Me.Button289.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button289.Name = "Button289"
        Me.Button289.Size = New System.Drawing.Size(78, 60)
        Me.Button289.TabIndex = 32
        Me.Button289.Text = "Button289"
        Me.Button289.UseVisualStyleBackColor = False
        '
        'Button290
        '
        Me.Button290.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button290.Location = New System.Drawing.Point(121, 350)
        Me.Button290.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button290.Name = "Button290"
        Me.Button290.Size = New System.Drawing.Size(78, 60)
        Me.Button290.TabIndex = 31
        Me.Button290.Text = "Button290"
        Me.Button290.UseVisualStyleBackColor = False
        '
        'Button291
        '
        Me.Button291.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button291.Location = New System.Drawing.Point(204, 350)
        Me.Button291.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button291.Name = "Button291"
        Me.Button291.Size = New System.Drawing.Size(78, 60)
        Me.Button291.TabIndex = 30
        Me.Button291.Text = "Button291"
        Me.Button291.UseVisualStyleBackColor = False
        '
        'Button292
        '
        Me.Button292.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button292.Location = New System.Drawing.Point(286, 350)
        Me.Button292.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button292.Name = "Button292"
        Me.Button292.Size = New System.Drawing.Size(78, 60)
        Me.Button292.TabIndex = 29
        Me.Button292.Text = "Button292"
        Me.Button292.UseVisualStyleBackColor = False
        '
        'Button293
        '
        Me.Button293.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button293.Location = New System.Drawing.Point(39, 416)
        Me.Button293.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button293.Name = "Button293"
        Me.Button293.Size = New System.Drawing.Size(78, 60)
        Me.Button293.TabIndex = 28
        Me.Button293.Text = "Button293"
        Me.Button293.UseVisualStyleBackColor = False
        '
        'Button294
        '
        Me.Button294.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button294.Location = New System.Drawing.Point(121, 416)
        Me.Button294.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button294.Name = "Button294"
        Me.Button294.Size = New System.Drawing.Size(78, 60)
        Me.Button294.TabIndex = 27
        Me.Button294.Text = "Button294"
        Me.Button294.UseVisualStyleBackColor = False
        '
        'Button295
        '
        Me.Button295.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button295.Location = New System.Drawing.Point(204, 416)
        Me.Button295.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button295.Name = "Button295"
        Me.Button295.Size = New System.Drawing.Size(78, 60)
        Me.Button295.TabIndex = 26
        Me.Button295.Text = "Button295"
        Me.Button295.UseVisualStyleBackColor = False
        '
        'Button296
        '
        Me.Button296.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button296.Location = New System.Drawing.Point(286, 416)
        Me.Button296.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button296.Name = "Button296"
        Me.Button296.Size = New System.Drawing.Size(78, 60)
        Me.Button296.TabIndex = 25
        Me.Button296.Text = "Button296"
        Me.Button296.UseVisualStyleBackColor = False
        '
        'Button297
        '
        Me.Button297.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button297.Location = New System.Drawing.Point(39, 482)
        Me.Button297.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button297.Name = "Button297"
        Me.Button297.Size = New System.Drawing.Size(78, 60)
        Me.Button297.TabIndex = 24
        Me.Button297.Text = "Button297"
        Me.Button297.UseVisualStyleBackColor = False
        '
        'Button298
        '
        Me.Button298.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button298.Location = New System.Drawing.Point(121, 482)
        Me.Button298.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button298.Name = "Button298"
        Me.Button298.Size = New System.Drawing.Size(78, 60)
        Me.Button298.TabIndex = 23
        Me.Button298.Text = "Button298"
        Me.Button298.UseVisualStyleBackColor = False
        '
        'Button299
        '
        Me.Button299.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button299.Location = New System.Drawing.Point(204, 482)
        Me.Button299.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button299.Name = "Button299"
        Me.Button299.Size = New System.Drawing.Size(78, 60)
        Me.Button299.TabIndex = 22
        Me.Button299.Text = "Button299"
        Me.Button299.UseVisualStyleBackColor = False
        '
        'Button300
        '
        Me.Button300.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button300.Location = New System.Drawing.Point(286, 482)
        Me.Button300.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button300.Name = "Button300"
        Me.Button300.Size = New System.Drawing.Size(78, 60)
        Me.Button300.TabIndex = 21
        Me.Button300.Text = "Button300"
        Me.Button300.UseVisualStyleBackColor = False
        '
        'Button301
        '
        Me.Button301.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button301.Location = New System.Drawing.Point(39, 548)
        Me.Button301.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button301.Name = "Button301"
        Me.Button301.Size = New System.Drawing.Size(78, 60)
        Me.Button301.TabIndex = 20
        Me.Button301.Text = "Button301"
        Me.Button301.UseVisualStyleBackColor = False
        '
        'Button302
        '
        Me.Button302.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button302.Location = New System.Drawing.Point(121, 548)
        Me.Button302.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button302.Name = "Button302"
        Me.Button302.Size = New System.Drawing.Size(78, 60)
        Me.Button302.TabIndex = 19
        Me.Button302.Text = "Button302"
        Me.Button302.UseVisualStyleBackColor = False
        '
        'Button303
        '
        Me.Button303.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button303.Location = New System.Drawing.Point(204, 548)
        Me.Button303.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button303.Name = "Button303"
        Me.Button303.Size = New System.Drawing.Size(78, 60)
        Me.Button303.TabIndex = 18
        Me.Button303.Text = "Button303"
        Me.Button303.UseVisualStyleBackColor = False
        '
        'Button304
        '
        Me.Button304.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button304.Location = New System.Drawing.Point(286, 548)
        Me.Button304.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button304.Name = "Button304"
        Me.Button304.Size = New System.Drawing.Size(78, 60)
        Me.Button304.TabIndex = 17
        Me.Button304.Text = "Button304"
        Me.Button304.UseVisualStyleBackColor = False
        '
        'Button305
        '
        Me.Button305.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button305.Location = New System.Drawing.Point(409, 350)
        Me.Button305.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button305.Name = "Button305"
        Me.Button305.Size = New System.Drawing.Size(78, 60)
        Me.Button305.TabIndex = 16
        Me.Button305.Text = "Button305"
        Me.Button305.UseVisualStyleBackColor = False
        '
        'Button306
        '
        Me.Button306.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button306.Location = New System.Drawing.Point(492, 350)
        Me.Button306.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button306.Name = "Button306"
        Me.Button306.Size = New System.Drawing.Size(78, 60)
        Me.Button306.TabIndex = 15
        Me.Button306.Text = "Button306"
        Me.Button306.UseVisualStyleBackColor = False
        '
        'Button307
        '
        Me.Button307.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button307.Location = New System.Drawing.Point(574, 350)
        Me.Button307.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button307.Name = "Button307"
        Me.Button307.Size = New System.Drawing.Size(78, 60)
        Me.Button307.TabIndex = 14
        Me.Button307.Text = "Button307"
        Me.Button307.UseVisualStyleBackColor = False
        '
        'Button308
        '
        Me.Button308.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button308.Location = New System.Drawing.Point(656, 350)
        Me.Button308.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button308.Name = "Button308"
        Me.Button308.Size = New System.Drawing.Size(78, 60)
        Me.Button308.TabIndex = 13
        Me.Button308.Text = "Button308"
        Me.Button308.UseVisualStyleBackColor = False
        '
        'Button309
        '
        Me.Button309.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button309.Location = New System.Drawing.Point(409, 416)
        Me.Button309.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button309.Name = "Button309"
        Me.Button309.Size = New System.Drawing.Size(78, 60)
        Me.Button309.TabIndex = 12
        Me.Button309.Text = "Button309"
        Me.Button309.UseVisualStyleBackColor = False
        '
        'Button310
        '
        Me.Button310.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button310.Location = New System.Drawing.Point(492, 416)
        Me.Button310.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button310.Name = "Button310"
        Me.Button310.Size = New System.Drawing.Size(78, 60)
        Me.Button310.TabIndex = 11
        Me.Button310.Text = "Button310"
        Me.Button310.UseVisualStyleBackColor = False
        '
        'Button311
        '
        Me.Button311.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button311.Location = New System.Drawing.Point(574, 416)
        Me.Button311.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button311.Name = "Button311"
        Me.Button311.Size = New System.Drawing.Size(78, 60)
        Me.Button311.TabIndex = 10
        Me.Button311.Text = "Button311"
        Me.Button311.UseVisualStyleBackColor = False
        '
        'Button312
        '
        Me.Button312.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button312.Location = New System.Drawing.Point(656, 416)
        Me.Button312.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button312.Name = "Button312"
        Me.Button312.Size = New System.Drawing.Size(78, 60)
        Me.Button312.TabIndex = 9
        Me.Button312.Text = "Button312"
        Me.Button312.UseVisualStyleBackColor = False
        '
        'Button313
        '
        Me.Button313.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button313.Location = New System.Drawing.Point(409, 482)
        Me.Button313.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button313.Name = "Button313"
        Me.Button313.Size = New System.Drawing.Size(78, 60)
        Me.Button313.TabIndex = 8
        Me.Button313.Text = "Button313"
        Me.Button313.UseVisualStyleBackColor = False
        '
        'Button314
        '
        Me.Button314.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button314.Location = New System.Drawing.Point(492, 482)
        Me.Button314.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button314.Name = "Button314"
        Me.Button314.Size = New System.Drawing.Size(78, 60)
        Me.Button314.TabIndex = 7
        Me.Button314.Text = "Button314"
        Me.Button314.UseVisualStyleBackColor = False
        '
        'Button315
        '
        Me.Button315.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button315.Location = New System.Drawing.Point(574, 482)
        Me.Button315.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button315.Name = "Button315"
        Me.Button315.Size = New System.Drawing.Size(78, 60)
        Me.Button315.TabIndex = 6
        Me.Button315.Text = "Button315"
        Me.Button315.UseVisualStyleBackColor = False
        '
        'Button316
        '
        Me.Button316.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button316.Location = New System.Drawing.Point(656, 482)
        Me.Button316.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button316.Name = "Button316"
        Me.Button316.Size = New System.Drawing.Size(78, 60)
        Me.Button316.TabIndex = 5
        Me.Button316.Text = "Button316"
        Me.Button316.UseVisualStyleBackColor = False
        '
        'Button317
        '
        Me.Button317.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button317.Location = New System.Drawing.Point(409, 548)
        Me.Button317.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button317.Name = "Button317"
        Me.Button317.Size = New System.Drawing.Size(78, 60)
        Me.Button317.TabIndex = 4
        Me.Button317.Text = "Button317"
        Me.Button317.UseVisualStyleBackColor = False
        '
        'Button318
        '
        Me.Button318.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button318.Location = New System.Drawing.Point(492, 548)
        Me.Button318.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button318.Name = "Button318"
        Me.Button318.Size = New System.Drawing.Size(78, 60)
        Me.Button318.TabIndex = 3
        Me.Button318.Text = "Button318"
        Me.Button318.UseVisualStyleBackColor = False
        '
        'Button319
        '
        Me.Button319.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button319.Location = New System.Drawing.Point(574, 548)
        Me.Button319.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button319.Name = "Button319"
        Me.Button319.Size = New System.Drawing.Size(78, 60)
        Me.Button319.TabIndex = 2
        Me.Button319.Text = "Button319"
        Me.Button319.UseVisualStyleBackColor = False
        '
        'Button320
        '
        Me.Button320.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button320.Location = New System.Drawing.Point(656, 548)
        Me.Button320.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button320.Name = "Button320"
        Me.Button320.Size = New System.Drawing.Size(78, 60)
        Me.Button320.TabIndex = 0
        Me.Button320.Text = "Button320"
        Me.Button320.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_321_384
        '
        Me.TabPage_Coil_321_384.Controls.Add(Me.GroupBox6)
        Me.TabPage_Coil_321_384.Location = New System.Drawing.Point(4, 28)
        Me.TabPage_Coil_321_384.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Coil_321_384.Name = "TabPage_Coil_321_384"
        Me.TabPage_Coil_321_384.Size = New System.Drawing.Size(776, 609)
        Me.TabPage_Coil_321_384.TabIndex = 14
        Me.TabPage_Coil_321_384.Text = "321_384   "
        Me.TabPage_Coil_321_384.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button321)
        Me.GroupBox6.Controls.Add(Me.Button381)
        Me.GroupBox6.Controls.Add(Me.Button322)
        Me.GroupBox6.Controls.Add(Me.Button323)
        Me.GroupBox6.Controls.Add(Me.Button324)
        Me.GroupBox6.Controls.Add(Me.Button325)
        Me.GroupBox6.Controls.Add(Me.Button326)
        Me.GroupBox6.Controls.Add(Me.Button327)
        Me.GroupBox6.Controls.Add(Me.Button328)
        Me.GroupBox6.Controls.Add(Me.Button329)
        Me.GroupBox6.Controls.Add(Me.Button330)
        Me.GroupBox6.Controls.Add(Me.Button331)
        Me.GroupBox6.Controls.Add(Me.Button332)
        Me.GroupBox6.Controls.Add(Me.Button333)
        Me.GroupBox6.Controls.Add(Me.Button334)
        Me.GroupBox6.Controls.Add(Me.Button335)
        Me.GroupBox6.Controls.Add(Me.Button336)
        Me.GroupBox6.Controls.Add(Me.Button337)
        Me.GroupBox6.Controls.Add(Me.Button338)
        Me.GroupBox6.Controls.Add(Me.Button339)
        Me.GroupBox6.Controls.Add(Me.Button340)
        Me.GroupBox6.Controls.Add(Me.Button341)
        Me.GroupBox6.Controls.Add(Me.Button342)
        Me.GroupBox6.Controls.Add(Me.Button343)
        Me.GroupBox6.Controls.Add(Me.Button344)
        Me.GroupBox6.Controls.Add(Me.Button345)
        Me.GroupBox6.Controls.Add(Me.Button346)
        Me.GroupBox6.Controls.Add(Me.Button347)
        Me.GroupBox6.Controls.Add(Me.Button348)
        Me.GroupBox6.Controls.Add(Me.Button349)
        Me.GroupBox6.Controls.Add(Me.Button350)
        Me.GroupBox6.Controls.Add(Me.Button351)
        Me.GroupBox6.Controls.Add(Me.Button352)
        Me.GroupBox6.Controls.Add(Me.Button353)
        Me.GroupBox6.Controls.Add(Me.Button354)
        Me.GroupBox6.Controls.Add(Me.Button355)
        Me.GroupBox6.Controls.Add(Me.Button356)
        Me.GroupBox6.Controls.Add(Me.Button357)
        Me.GroupBox6.Controls.Add(Me.Button358)
        Me.GroupBox6.Controls.Add(Me.Button359)
        Me.GroupBox6.Controls.Add(Me.Button360)
        Me.GroupBox6.Controls.Add(Me.Button361)
        Me.GroupBox6.Controls.Add(Me.Button362)
        Me.GroupBox6.Controls.Add(Me.Button363)
        Me.GroupBox6.Controls.Add(Me.Button364)
        Me.GroupBox6.Controls.Add(Me.Button365)
        Me.GroupBox6.Controls.Add(Me.Button366)
        Me.GroupBox6.Controls.Add(Me.Button367)
        Me.GroupBox6.Controls.Add(Me.Button368)
        Me.GroupBox6.Controls.Add(Me.Button369)
        Me.GroupBox6.Controls.Add(Me.Button370)
        Me.GroupBox6.Controls.Add(Me.Button371)
        Me.GroupBox6.Controls.Add(Me.Button372)
        Me.GroupBox6.Controls.Add(Me.Button373)
        Me.GroupBox6.Controls.Add(Me.Button374)
        Me.GroupBox6.Controls.Add(Me.Button375)
        Me.GroupBox6.Controls.Add(Me.Button376)
        Me.GroupBox6.Controls.Add(Me.Button377)
        Me.GroupBox6.Controls.Add(Me.Button378)
        Me.GroupBox6.Controls.Add(Me.Button379)
        Me.GroupBox6.Controls.Add(Me.Button380)
        Me.GroupBox6.Controls.Add(Me.Button382)
        Me.GroupBox6.Controls.Add(Me.Button383)
        Me.GroupBox6.Controls.Add(Me.Button384)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 20)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox6.Size = New System.Drawing.Size(765, 639)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GroupBox6"
        Me.GroupBox6.Visible = False
        '
        'Button321
        '
        Me.Button321.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button321.Location = New System.Drawing.Point(39, 50)
        Me.Button321.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button321.Name = "Button321"
        Me.Button321.Size = New System.Drawing.Size(78, 60)
        Me.Button321.TabIndex = 64
        Me.Button321.Text = "Button321"
        Me.Button321.UseVisualStyleBackColor = False
        '
        'Button381
        '
        Me.Button381.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button381.Location = New System.Drawing.Point(409, 548)
        Me.Button381.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button381.Name = "Button381"
        Me.Button381.Size = New System.Drawing.Size(78, 60)
        Me.Button381.TabIndex = 4
        Me.Button381.Text = "Button381"
        Me.Button381.UseVisualStyleBackColor = False
        '
        'Button322
        '
        Me.Button322.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button322.Location = New System.Drawing.Point(121, 50)
        Me.Button322.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button322.Name = "Button322"
        Me.Button322.Size = New System.Drawing.Size(78, 60)
        Me.Button322.TabIndex = 63
        Me.Button322.Text = "Button322"
        Me.Button322.UseVisualStyleBackColor = False
        '
        'Button323
        '
        Me.Button323.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button323.Location = New System.Drawing.Point(204, 50)
        Me.Button323.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button323.Name = "Button323"
        Me.Button323.Size = New System.Drawing.Size(78, 60)
        Me.Button323.TabIndex = 62
        Me.Button323.Text = "Button323"
        Me.Button323.UseVisualStyleBackColor = False
        '
        'Button324
        '
        Me.Button324.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button324.Location = New System.Drawing.Point(286, 50)
        Me.Button324.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button324.Name = "Button324"
        Me.Button324.Size = New System.Drawing.Size(78, 60)
        Me.Button324.TabIndex = 61
        Me.Button324.Text = "Button324"
        Me.Button324.UseVisualStyleBackColor = False
        '
        'Button325
        '
        Me.Button325.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button325.Location = New System.Drawing.Point(39, 116)
        Me.Button325.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button325.Name = "Button325"
        Me.Button325.Size = New System.Drawing.Size(78, 60)
        Me.Button325.TabIndex = 60
        Me.Button325.Text = "Button325"
        Me.Button325.UseVisualStyleBackColor = False
        '
        'Button326
        '
        Me.Button326.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button326.Location = New System.Drawing.Point(121, 116)
        Me.Button326.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button326.Name = "Button326"
        Me.Button326.Size = New System.Drawing.Size(78, 60)
        Me.Button326.TabIndex = 59
        Me.Button326.Text = "Button326"
        Me.Button326.UseVisualStyleBackColor = False
        '
        'Button327
        '
        Me.Button327.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button327.Location = New System.Drawing.Point(204, 116)
        Me.Button327.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button327.Name = "Button327"
        Me.Button327.Size = New System.Drawing.Size(78, 60)
        Me.Button327.TabIndex = 58
        Me.Button327.Text = "Button327"
        Me.Button327.UseVisualStyleBackColor = False
        '
        'Button328
        '
        Me.Button328.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button328.Location = New System.Drawing.Point(286, 116)
        Me.Button328.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button328.Name = "Button328"
        Me.Button328.Size = New System.Drawing.Size(78, 60)
        Me.Button328.TabIndex = 57
        Me.Button328.Text = "Button328"
        Me.Button328.UseVisualStyleBackColor = False
        '
        'Button329
        '
        Me.Button329.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button329.Location = New System.Drawing.Point(39, 182)
        Me.Button329.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button329.Name = "Button329"
        Me.Button329.Size = New System.Drawing.Size(78, 60)
        Me.Button329.TabIndex = 56
        Me.Button329.Text = "Button329"
        Me.Button329.UseVisualStyleBackColor = False
        '
        'Button330
        '
        Me.Button330.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button330.Location = New System.Drawing.Point(121, 182)
        Me.Button330.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button330.Name = "Button330"
        Me.Button330.Size = New System.Drawing.Size(78, 60)
        Me.Button330.TabIndex = 55
        Me.Button330.Text = "Button330"
        Me.Button330.UseVisualStyleBackColor = False
        '
        'Button331
        '
        Me.Button331.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button331.Location = New System.Drawing.Point(204, 182)
        Me.Button331.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button331.Name = "Button331"
        Me.Button331.Size = New System.Drawing.Size(78, 60)
        Me.Button331.TabIndex = 54
        Me.Button331.Text = "Button331"
        Me.Button331.UseVisualStyleBackColor = False
        '
        'Button332
        '
        Me.Button332.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button332.Location = New System.Drawing.Point(286, 182)
        Me.Button332.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button332.Name = "Button332"
        Me.Button332.Size = New System.Drawing.Size(78, 60)
        Me.Button332.TabIndex = 53
        Me.Button332.Text = "Button332"
        Me.Button332.UseVisualStyleBackColor = False
        '
        'Button333
        '
        Me.Button333.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button333.Location = New System.Drawing.Point(39, 248)
        Me.Button333.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button333.Name = "Button333"
        Me.Button333.Size = New System.Drawing.Size(78, 60)
        Me.Button333.TabIndex = 52
        Me.Button333.Text = "Button333"
        Me.Button333.UseVisualStyleBackColor = False
        '
        'Button334
        '
        Me.Button334.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button334.Location = New System.Drawing.Point(121, 248)
        Me.Button334.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button334.Name = "Button334"
        Me.Button334.Size = New System.Drawing.Size(78, 60)
        Me.Button334.TabIndex = 51
        Me.Button334.Text = "Button334"
        Me.Button334.UseVisualStyleBackColor = False
        '
        'Button335
        '
        Me.Button335.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button335.Location = New System.Drawing.Point(204, 248)
        Me.Button335.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button335.Name = "Button335"
        Me.Button335.Size = New System.Drawing.Size(78, 60)
        Me.Button335.TabIndex = 50
        Me.Button335.Text = "Button335"
        Me.Button335.UseVisualStyleBackColor = False
        '
        'Button336
        '
        Me.Button336.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button336.Location = New System.Drawing.Point(286, 248)
        Me.Button336.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button336.Name = "Button336"
        Me.Button336.Size = New System.Drawing.Size(78, 60)
        Me.Button336.TabIndex = 49
        Me.Button336.Text = "Button336"
        Me.Button336.UseVisualStyleBackColor = False
        '
        'Button337
        '
        Me.Button337.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button337.Location = New System.Drawing.Point(409, 50)
        Me.Button337.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button337.Name = "Button337"
        Me.Button337.Size = New System.Drawing.Size(78, 60)
        Me.Button337.TabIndex = 48
        Me.Button337.Text = "Button337"
        Me.Button337.UseVisualStyleBackColor = False
        '
        'Button338
        '
        Me.Button338.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button338.Location = New System.Drawing.Point(492, 50)
        Me.Button338.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button338.Name = "Button338"
        Me.Button338.Size = New System.Drawing.Size(78, 60)
        Me.Button338.TabIndex = 47
        Me.Button338.Text = "Button338"
        Me.Button338.UseVisualStyleBackColor = False
        '
        'Button339
        '
        Me.Button339.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button339.Location = New System.Drawing.Point(574, 50)
        Me.Button339.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button339.Name = "Button339"
        Me.Button339.Size = New System.Drawing.Size(78, 60)
        Me.Button339.TabIndex = 46
        Me.Button339.Text = "Button339"
        Me.Button339.UseVisualStyleBackColor = False
        '
        'Button340
        '
        Me.Button340.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button340.Location = New System.Drawing.Point(656, 50)
        Me.Button340.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button340.Name = "Button340"
        Me.Button340.Size = New System.Drawing.Size(78, 60)
        Me.Button340.TabIndex = 45
        Me.Button340.Text = "Button340"
        Me.Button340.UseVisualStyleBackColor = False
        '
        'Button341
        '
        Me.Button341.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button341.Location = New System.Drawing.Point(409, 116)
        Me.Button341.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button341.Name = "Button341"
        Me.Button341.Size = New System.Drawing.Size(78, 60)
        Me.Button341.TabIndex = 44
        Me.Button341.Text = "Button341"
        Me.Button341.UseVisualStyleBackColor = False
        '
        'Button342
        '
        Me.Button342.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button342.Location = New System.Drawing.Point(492, 116)
        Me.Button342.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button342.Name = "Button342"
        Me.Button342.Size = New System.Drawing.Size(78, 60)
        Me.Button342.TabIndex = 43
        Me.Button342.Text = "Button342"
        Me.Button342.UseVisualStyleBackColor = False
        '
        'Button343
        '
        Me.Button343.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button343.Location = New System.Drawing.Point(574, 116)
        Me.Button343.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button343.Name = "Button343"
        Me.Button343.Size = New System.Drawing.Size(78, 60)
        Me.Button343.TabIndex = 42
        Me.Button343.Text = "Button343"
        Me.Button343.UseVisualStyleBackColor = False
        '
        'Button344
        '
        Me.Button344.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button344.Location = New System.Drawing.Point(656, 116)
        Me.Button344.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button344.Name = "Button344"
        Me.Button344.Size = New System.Drawing.Size(78, 60)
        Me.Button344.TabIndex = 41
        Me.Button344.Text = "Button344"
        Me.Button344.UseVisualStyleBackColor = False
        '
        'Button345
        '
        Me.Button345.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button345.Location = New System.Drawing.Point(409, 182)
        Me.Button345.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button345.Name = "Button345"
        Me.Button345.Size = New System.Drawing.Size(78, 60)
        Me.Button345.TabIndex = 40
        Me.Button345.Text = "Button345"
        Me.Button345.UseVisualStyleBackColor = False
        '
        'Button346
        '
        Me.Button346.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button346.Location = New System.Drawing.Point(492, 182)
        Me.Button346.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button346.Name = "Button346"
        Me.Button346.Size = New System.Drawing.Size(78, 60)
        Me.Button346.TabIndex = 39
        Me.Button346.Text = "Button346"
        Me.Button346.UseVisualStyleBackColor = False
        '
        'Button347
        '
        Me.Button347.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button347.Location = New System.Drawing.Point(574, 182)
        Me.Button347.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button347.Name = "Button347"
        Me.Button347.Size = New System.Drawing.Size(78, 60)
        Me.Button347.TabIndex = 38
        Me.Button347.Text = "Button347"
        Me.Button347.UseVisualStyleBackColor = False
        '
        'Button348
        '
        Me.Button348.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button348.Location = New System.Drawing.Point(656, 182)
        Me.Button348.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button348.Name = "Button348"
        Me.Button348.Size = New System.Drawing.Size(78, 60)
        Me.Button348.TabIndex = 37
        Me.Button348.Text = "Button348"
        Me.Button348.UseVisualStyleBackColor = False
        '
        'Button349
        '
        Me.Button349.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button349.Location = New System.Drawing.Point(409, 248)
        Me.Button349.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button349.Name = "Button349"
        Me.Button349.Size = New System.Drawing.Size(78, 60)
        Me.Button349.TabIndex = 36
        Me.Button349.Text = "Button349"
        Me.Button349.UseVisualStyleBackColor = False
        '
        'Button350
        '
        Me.Button350.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button350.Location = New System.Drawing.Point(492, 248)
        Me.Button350.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button350.Name = "Button350"
        Me.Button350.Size = New System.Drawing.Size(78, 60)
        Me.Button350.TabIndex = 35
        Me.Button350.Text = "Button350"
        Me.Button350.UseVisualStyleBackColor = False
        '
        'Button351
        '
        Me.Button351.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button351.Location = New System.Drawing.Point(574, 248)
        Me.Button351.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button351.Name = "Button351"
        Me.Button351.Size = New System.Drawing.Size(78, 60)
        Me.Button351.TabIndex = 34
        Me.Button351.Text = "Button351"
        Me.Button351.UseVisualStyleBackColor = False
        '
        'Button352
        '
        Me.Button352.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button352.Location = New System.Drawing.Point(656, 248)
        Me.Button352.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button352.Name = "Button352"
        Me.Button352.Size = New System.Drawing.Size(78, 60)
        Me.Button352.TabIndex = 33
        Me.Button352.Text = "Button352"
        Me.Button352.UseVisualStyleBackColor = False
        '
        'Button353
        '
        Me.Button353.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button353.Location = New System.Drawing.Point(39, 350)
        Me.Button353.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button353.Name = "Button353"
        Me.Button353.Size = New System.Drawing.Size(78, 60)
        Me.Button353.TabIndex = 32
        Me.Button353.Text = "Button353"
        Me.Button353.UseVisualStyleBackColor = False
        '
        'Button354
        '
        Me.Button354.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button354.Location = New System.Drawing.Point(121, 350)
        Me.Button354.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button354.Name = "Button354"
        Me.Button354.Size = New System.Drawing.Size(78, 60)
        Me.Button354.TabIndex = 31
        Me.Button354.Text = "Button354"
        Me.Button354.UseVisualStyleBackColor = False
        '
        'Button355
        '
        Me.Button355.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button355.Location = New System.Drawing.Point(204, 350)
        Me.Button355.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button355.Name = "Button355"
        Me.Button355.Size = New System.Drawing.Size(78, 60)
        Me.Button355.TabIndex = 30
        Me.Button355.Text = "Button355"
        Me.Button355.UseVisualStyleBackColor = False
        '
        'Button356
        '
        Me.Button356.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button356.Location = New System.Drawing.Point(286, 350)
        Me.Button356.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button356.Name = "Button356"
        Me.Button356.Size = New System.Drawing.Size(78, 60)
        Me.Button356.TabIndex = 29
        Me.Button356.Text = "Button356"
        Me.Button356.UseVisualStyleBackColor = False
        '
        'Button357
        '
        Me.Button357.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button357.Location = New System.Drawing.Point(39, 416)
        Me.Button357.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button357.Name = "Button357"
        Me.Button357.Size = New System.Drawing.Size(78, 60)
        Me.Button357.TabIndex = 28
        Me.Button357.Text = "Button357"
        Me.Button357.UseVisualStyleBackColor = False
        '
        'Button358
        '
        Me.Button358.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button358.Location = New System.Drawing.Point(121, 416)
        Me.Button358.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button358.Name = "Button358"
        Me.Button358.Size = New System.Drawing.Size(78, 60)
        Me.Button358.TabIndex = 27
        Me.Button358.Text = "Button358"
        Me.Button358.UseVisualStyleBackColor = False
        '
        'Button359
        '
        Me.Button359.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button359.Location = New System.Drawing.Point(204, 416)
        Me.Button359.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button359.Name = "Button359"
        Me.Button359.Size = New System.Drawing.Size(78, 60)
        Me.Button359.TabIndex = 26
        Me.Button359.Text = "Button359"
        Me.Button359.UseVisualStyleBackColor = False
        '
        'Button360
        '
        Me.Button360.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button360.Location = New System.Drawing.Point(286, 416)
        Me.Button360.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button360.Name = "Button360"
        Me.Button360.Size = New System.Drawing.Size(78, 60)
        Me.Button360.TabIndex = 25
        Me.Button360.Text = "Button360"
        Me.Button360.UseVisualStyleBackColor = False
        '
        'Button361
        '
        Me.Button361.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button361.Location = New System.Drawing.Point(39, 482)
        Me.Button361.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button361.Name = "Button361"
        Me.Button361.Size = New System.Drawing.Size(78, 60)
        Me.Button361.TabIndex = 24
        Me.Button361.Text = "Button361"
        Me.Button361.UseVisualStyleBackColor = False
        '
        'Button362
        '
        Me.Button362.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button362.Location = New System.Drawing.Point(121, 482)
        Me.Button362.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button362.Name = "Button362"
        Me.Button362.Size = New System.Drawing.Size(78, 60)
        Me.Button362.TabIndex = 23
        Me.Button362.Text = "Button362"
        Me.Button362.UseVisualStyleBackColor = False
        '
        'Button363
        '
        Me.Button363.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button363.Location = New System.Drawing.Point(204, 482)
        Me.Button363.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button363.Name = "Button363"
        Me.Button363.Size = New System.Drawing.Size(78, 60)
        Me.Button363.TabIndex = 22
        Me.Button363.Text = "Button363"
        Me.Button363.UseVisualStyleBackColor = False
        '
        'Button364
        '
        Me.Button364.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button364.Location = New System.Drawing.Point(286, 482)
        Me.Button364.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button364.Name = "Button364"
        Me.Button364.Size = New System.Drawing.Size(78, 60)
        Me.Button364.TabIndex = 21
        Me.Button364.Text = "Button364"
        Me.Button364.UseVisualStyleBackColor = False
        '
        'Button365
        '
        Me.Button365.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button365.Location = New System.Drawing.Point(39, 548)
        Me.Button365.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button365.Name = "Button365"
        Me.Button365.Size = New System.Drawing.Size(78, 60)
        Me.Button365.TabIndex = 20
        Me.Button365.Text = "Button365"
        Me.Button365.UseVisualStyleBackColor = False
        '
        'Button366
        '
        Me.Button366.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button366.Location = New System.Drawing.Point(121, 548)
        Me.Button366.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button366.Name = "Button366"
        Me.Button366.Size = New System.Drawing.Size(78, 60)
        Me.Button366.TabIndex = 19
        Me.Button366.Text = "Button366"
        Me.Button366.UseVisualStyleBackColor = False
        '
        'Button367
        '
        Me.Button367.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button367.Location = New System.Drawing.Point(204, 548)
        Me.Button367.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button367.Name = "Button367"
        Me.Button367.Size = New System.Drawing.Size(78, 60)
        Me.Button367.TabIndex = 18
        Me.Button367.Text = "Button367"
        Me.Button367.UseVisualStyleBackColor = False
        '
        'Button368
        '
        Me.Button368.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button368.Location = New System.Drawing.Point(286, 548)
        Me.Button368.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button368.Name = "Button368"
        Me.Button368.Size = New System.Drawing.Size(78, 60)
        Me.Button368.TabIndex = 17
        Me.Button368.Text = "Button368"
        Me.Button368.UseVisualStyleBackColor = False
        '
        'Button369
        '
        Me.Button369.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button369.Location = New System.Drawing.Point(409, 350)
        Me.Button369.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button369.Name = "Button369"
        Me.Button369.Size = New System.Drawing.Size(78, 60)
        Me.Button369.TabIndex = 16
        Me.Button369.Text = "Button369"
        Me.Button369.UseVisualStyleBackColor = False
        '
        'Button370
        '
        Me.Button370.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button370.Location = New System.Drawing.Point(492, 350)
        Me.Button370.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(78, 60)
        Me.Button370.TabIndex = 15
        Me.Button370.Text = "Button370"
        Me.Button370.UseVisualStyleBackColor = False
        '
        'Button371
        '
        Me.Button371.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button371.Location = New System.Drawing.Point(574, 350)
        Me.Button371.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button371.Name = "Button371"

    End Sub

End Class
