Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.CheckBox245.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox245.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox245.TabIndex = 105
        Me.CheckBox245.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox245.UseVisualStyleBackColor = True
        '
        'CheckBox246
        '
        Me.CheckBox246.AutoSize = True
        Me.CheckBox246.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox246.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox246.Name = "CheckBox246"
        Me.CheckBox246.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox246.TabIndex = 104
        Me.CheckBox246.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox246.UseVisualStyleBackColor = True
        '
        'CheckBox255
        '
        Me.CheckBox255.AutoSize = True
        Me.CheckBox255.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox255.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox255.Name = "CheckBox255"
        Me.CheckBox255.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox255.TabIndex = 89
        Me.CheckBox255.Text = "Açma Devresi Arızalı"
        Me.CheckBox255.UseVisualStyleBackColor = True
        '
        'CheckBox256
        '
        Me.CheckBox256.AutoSize = True
        Me.CheckBox256.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox256.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox256.Name = "CheckBox256"
        Me.CheckBox256.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox256.TabIndex = 88
        Me.CheckBox256.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox256.UseVisualStyleBackColor = True
        '
        'CheckBox257
        '
        Me.CheckBox257.AutoSize = True
        Me.CheckBox257.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox257.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox257.Name = "CheckBox257"
        Me.CheckBox257.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox257.TabIndex = 87
        Me.CheckBox257.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox257.UseVisualStyleBackColor = True
        '
        'CheckBox258
        '
        Me.CheckBox258.AutoSize = True
        Me.CheckBox258.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox258.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox258.Name = "CheckBox258"
        Me.CheckBox258.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox258.TabIndex = 86
        Me.CheckBox258.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox258.UseVisualStyleBackColor = True
        '
        'CheckBox259
        '
        Me.CheckBox259.AutoSize = True
        Me.CheckBox259.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox259.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox259.Name = "CheckBox259"
        Me.CheckBox259.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox259.TabIndex = 85
        Me.CheckBox259.Text = "5. Giriş Kontağı"
        Me.CheckBox259.UseVisualStyleBackColor = True
        '
        'CheckBox260
        '
        Me.CheckBox260.AutoSize = True
        Me.CheckBox260.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox260.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox260.Name = "CheckBox260"
        Me.CheckBox260.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox260.TabIndex = 84
        Me.CheckBox260.Text = "4. Giriş Kontağı"
        Me.CheckBox260.UseVisualStyleBackColor = True
        '
        'CheckBox261
        '
        Me.CheckBox261.AutoSize = True
        Me.CheckBox261.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox261.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox261.Name = "CheckBox261"
        Me.CheckBox261.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox261.TabIndex = 83
        Me.CheckBox261.Text = "3. Giriş Kontağı"
        Me.CheckBox261.UseVisualStyleBackColor = True
        '
        'CheckBox262
        '
        Me.CheckBox262.AutoSize = True
        Me.CheckBox262.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox262.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox262.Name = "CheckBox262"
        Me.CheckBox262.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox262.TabIndex = 82
        Me.CheckBox262.Text = "2. Giriş Kontağı"
        Me.CheckBox262.UseVisualStyleBackColor = True
        '
        'CheckBox263
        '
        Me.CheckBox263.AutoSize = True
        Me.CheckBox263.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox263.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox263.Name = "CheckBox263"
        Me.CheckBox263.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox263.TabIndex = 81
        Me.CheckBox263.Text = "1. Giriş Kontağı"
        Me.CheckBox263.UseVisualStyleBackColor = True
        '
        'CheckBox264
        '
        Me.CheckBox264.AutoSize = True
        Me.CheckBox264.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox264.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox264.Name = "CheckBox264"
        Me.CheckBox264.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox264.TabIndex = 80
        Me.CheckBox264.Text = "O.T.K. Etkisiz"
        Me.CheckBox264.UseVisualStyleBackColor = True
        '
        'CheckBox265
        '
        Me.CheckBox265.AutoSize = True
        Me.CheckBox265.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox265.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox265.Name = "CheckBox265"
        Me.CheckBox265.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox265.TabIndex = 79
        Me.CheckBox265.Text = "O.T.K. Etkili"
        Me.CheckBox265.UseVisualStyleBackColor = True
        '
        'CheckBox266
        '
        Me.CheckBox266.AutoSize = True
        Me.CheckBox266.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox266.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox266.Name = "CheckBox266"
        Me.CheckBox266.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox266.TabIndex = 78
        Me.CheckBox266.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox266.UseVisualStyleBackColor = True
        '
        'CheckBox267
        '
        Me.CheckBox267.AutoSize = True
        Me.CheckBox267.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox267.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox267.Name = "CheckBox267"
        Me.CheckBox267.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox267.TabIndex = 77
        Me.CheckBox267.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox267.UseVisualStyleBackColor = True
        '
        'CheckBox268
        '
        Me.CheckBox268.AutoSize = True
        Me.CheckBox268.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox268.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox268.Name = "CheckBox268"
        Me.CheckBox268.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox268.TabIndex = 76
        Me.CheckBox268.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox268.UseVisualStyleBackColor = True
        '
        'CheckBox269
        '
        Me.CheckBox269.AutoSize = True
        Me.CheckBox269.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox269.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox269.Name = "CheckBox269"
        Me.CheckBox269.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox269.TabIndex = 75
        Me.CheckBox269.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox269.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox39.Controls.Add(Me.binarycikis1b)
        Me.GroupBox39.Controls.Add(Me.binarycikis1a)
        Me.GroupBox39.Controls.Add(Me.cikis1b)
        Me.GroupBox39.Controls.Add(Me.cikis1a)
        Me.GroupBox39.Controls.Add(Me.Panel28)
        Me.GroupBox39.Controls.Add(Me.Panel29)
        Me.GroupBox39.Controls.Add(Me.Panel30)
        Me.GroupBox39.Controls.Add(Me.CheckBox280)
        Me.GroupBox39.Controls.Add(Me.CheckBox281)
        Me.GroupBox39.Controls.Add(Me.CheckBox282)
        Me.GroupBox39.Controls.Add(Me.CheckBox274)
        Me.GroupBox39.Controls.Add(Me.CheckBox275)
        Me.GroupBox39.Controls.Add(Me.CheckBox276)
        Me.GroupBox39.Controls.Add(Me.CheckBox285)
        Me.GroupBox39.Controls.Add(Me.CheckBox286)
        Me.GroupBox39.Controls.Add(Me.CheckBox287)
        Me.GroupBox39.Controls.Add(Me.CheckBox288)
        Me.GroupBox39.Controls.Add(Me.CheckBox289)
        Me.GroupBox39.Controls.Add(Me.CheckBox290)
        Me.GroupBox39.Controls.Add(Me.CheckBox291)
        Me.GroupBox39.Controls.Add(Me.CheckBox292)
        Me.GroupBox39.Controls.Add(Me.CheckBox293)
        Me.GroupBox39.Controls.Add(Me.CheckBox294)
        Me.GroupBox39.Controls.Add(Me.CheckBox295)
        Me.GroupBox39.Controls.Add(Me.CheckBox296)
        Me.GroupBox39.Controls.Add(Me.CheckBox297)
        Me.GroupBox39.Controls.Add(Me.CheckBox298)
        Me.GroupBox39.Controls.Add(Me.CheckBox299)
        Me.GroupBox39.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox39.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox39.TabIndex = 10
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = " 1. Çıkış Kontağı Görevleri:"
        Me.GroupBox39.Visible = False
        '
        'binarycikis1b
        '
        Me.binarycikis1b.AutoSize = True
        Me.binarycikis1b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis1b.Location = New System.Drawing.Point(546, 127)
        Me.binarycikis1b.Name = "binarycikis1b"
        Me.binarycikis1b.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis1b.TabIndex = 144
        Me.binarycikis1b.Text = "Label21"
        Me.binarycikis1b.Visible = False
        '
        'binarycikis1a
        '
        Me.binarycikis1a.AutoSize = True
        Me.binarycikis1a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis1a.Location = New System.Drawing.Point(540, 99)
        Me.binarycikis1a.Name = "binarycikis1a"
        Me.binarycikis1a.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis1a.TabIndex = 143
        Me.binarycikis1a.Text = "Label22"
        Me.binarycikis1a.Visible = False
        '
        'cikis1b
        '
        Me.cikis1b.AutoSize = True
        Me.cikis1b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis1b.Location = New System.Drawing.Point(533, 48)
        Me.cikis1b.Name = "cikis1b"
        Me.cikis1b.Size = New System.Drawing.Size(54, 18)
        Me.cikis1b.TabIndex = 142
        Me.cikis1b.Text = "cikis1b"
        Me.cikis1b.Visible = False
        '
        'cikis1a
        '
        Me.cikis1a.AutoSize = True
        Me.cikis1a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis1a.Location = New System.Drawing.Point(527, 20)
        Me.cikis1a.Name = "cikis1a"
        Me.cikis1a.Size = New System.Drawing.Size(54, 18)
        Me.cikis1a.TabIndex = 141
        Me.cikis1a.Text = "cikis1a"
        Me.cikis1a.Visible = False
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.CheckBox253)
        Me.Panel28.Controls.Add(Me.CheckBox254)
        Me.Panel28.Controls.Add(Me.CheckBox270)
        Me.Panel28.Controls.Add(Me.Label179)
        Me.Panel28.Controls.Add(Me.Label180)
        Me.Panel28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel28.Location = New System.Drawing.Point(215, 84)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(247, 22)
        Me.Panel28.TabIndex = 112
        Me.Panel28.Visible = False
        '
        'CheckBox253
        '
        Me.CheckBox253.AutoSize = True
        Me.CheckBox253.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox253.Name = "CheckBox253"
        Me.CheckBox253.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox253.TabIndex = 61
        Me.CheckBox253.Text = "R>>>"
        Me.CheckBox253.UseVisualStyleBackColor = True
        '
        'CheckBox254
        '
        Me.CheckBox254.AutoSize = True
        Me.CheckBox254.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox254.Name = "CheckBox254"
        Me.CheckBox254.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox254.TabIndex = 59
        Me.CheckBox254.Text = "T>>>"
        Me.CheckBox254.UseVisualStyleBackColor = True
        '
        'CheckBox270
        '
        Me.CheckBox270.AutoSize = True
        Me.CheckBox270.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox270.Name = "CheckBox270"
        Me.CheckBox270.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox270.TabIndex = 60
        Me.CheckBox270.Text = "S>>>"
        Me.CheckBox270.UseVisualStyleBackColor = True
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(3, 3)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(13, 18)
        Me.Label179.TabIndex = 64
        Me.Label179.Text = "("
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(221, 3)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(13, 18)
        Me.Label180.TabIndex = 67
        Me.Label180.Text = ")"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.CheckBox271)
        Me.Panel29.Controls.Add(Me.CheckBox272)
        Me.Panel29.Controls.Add(Me.CheckBox273)
        Me.Panel29.Controls.Add(Me.Label181)
        Me.Panel29.Controls.Add(Me.Label182)
        Me.Panel29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel29.Location = New System.Drawing.Point(215, 56)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(247, 22)
        Me.Panel29.TabIndex = 111
        Me.Panel29.Visible = False
        '
        'CheckBox271
        '
        Me.CheckBox271.AutoSize = True
        Me.CheckBox271.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox271.Name = "CheckBox271"
        Me.CheckBox271.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox271.TabIndex = 61
        Me.CheckBox271.Text = "R>>"
        Me.CheckBox271.UseVisualStyleBackColor = True
        '
        'CheckBox272
        '
        Me.CheckBox272.AutoSize = True
        Me.CheckBox272.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox272.Name = "CheckBox272"
        Me.CheckBox272.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox272.TabIndex = 59
        Me.CheckBox272.Text = "T>>"
        Me.CheckBox272.UseVisualStyleBackColor = True
        '
        'CheckBox273
        '
        Me.CheckBox273.AutoSize = True
        Me.CheckBox273.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox273.Name = "CheckBox273"
        Me.CheckBox273.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox273.TabIndex = 60
        Me.CheckBox273.Text = "S>>"
        Me.CheckBox273.UseVisualStyleBackColor = True
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(3, 3)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(13, 18)
        Me.Label181.TabIndex = 64
        Me.Label181.Text = "("
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(221, 3)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(13, 18)
        Me.Label182.TabIndex = 67
        Me.Label182.Text = ")"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.CheckBox277)
        Me.Panel30.Controls.Add(Me.CheckBox278)
        Me.Panel30.Controls.Add(Me.CheckBox279)
        Me.Panel30.Controls.Add(Me.Label183)
        Me.Panel30.Controls.Add(Me.Label184)
        Me.Panel30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel30.Location = New System.Drawing.Point(215, 28)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(247, 22)
        Me.Panel30.TabIndex = 110
        Me.Panel30.Visible = False
        '
        'CheckBox277
        '
        Me.CheckBox277.AutoSize = True
        Me.CheckBox277.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox277.Name = "CheckBox277"
        Me.CheckBox277.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox277.TabIndex = 61
        Me.CheckBox277.Text = "R>"
        Me.CheckBox277.UseVisualStyleBackColor = True
        '
        'CheckBox278
        '
        Me.CheckBox278.AutoSize = True
        Me.CheckBox278.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox278.Name = "CheckBox278"
        Me.CheckBox278.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox278.TabIndex = 59
        Me.CheckBox278.Text = "T>"
        Me.CheckBox278.UseVisualStyleBackColor = True
        '
        'CheckBox279
        '
        Me.CheckBox279.AutoSize = True
        Me.CheckBox279.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox279.Name = "CheckBox279"
        Me.CheckBox279.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox279.TabIndex = 60
        Me.CheckBox279.Text = "S>"
        Me.CheckBox279.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(3, 3)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(13, 18)
        Me.Label183.TabIndex = 64
        Me.Label183.Text = "("
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(221, 3)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(13, 18)
        Me.Label184.TabIndex = 67
        Me.Label184.Text = ")"
        '
        'CheckBox280
        '
        Me.CheckBox280.AutoSize = True
        Me.CheckBox280.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox280.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox280.Name = "CheckBox280"
        Me.CheckBox280.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox280.TabIndex = 109
        Me.CheckBox280.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox280.UseVisualStyleBackColor = True
        '
        'CheckBox281
        '
        Me.CheckBox281.AutoSize = True
        Me.CheckBox281.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox281.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox281.Name = "CheckBox281"
        Me.CheckBox281.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox281.TabIndex = 108
        Me.CheckBox281.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox281.UseVisualStyleBackColor = True
        '
        'CheckBox282
        '
        Me.CheckBox282.AutoSize = True
        Me.CheckBox282.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox282.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox282.Name = "CheckBox282"
        Me.CheckBox282.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox282.TabIndex = 107
        Me.CheckBox282.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox282.UseVisualStyleBackColor = True
        '
        'CheckBox274
        '
        Me.CheckBox274.AutoSize = True
        Me.CheckBox274.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox274.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox274.Name = "CheckBox274"
        Me.CheckBox274.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox274.TabIndex = 106
        Me.CheckBox274.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox274.UseVisualStyleBackColor = True
        '
        'CheckBox275
        '
        Me.CheckBox275.AutoSize = True
        Me.CheckBox275.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox275.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox275.Name = "CheckBox275"
        Me.CheckBox275.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox275.TabIndex = 105
        Me.CheckBox275.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox275.UseVisualStyleBackColor = True
        '
        'CheckBox276
        '
        Me.CheckBox276.AutoSize = True
        Me.CheckBox276.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox276.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox276.Name = "CheckBox276"
        Me.CheckBox276.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox276.TabIndex = 104
        Me.CheckBox276.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox276.UseVisualStyleBackColor = True
        '
        'CheckBox285
        '
        Me.CheckBox285.AutoSize = True
        Me.CheckBox285.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox285.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox285.Name = "CheckBox285"
        Me.CheckBox285.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox285.TabIndex = 89
        Me.CheckBox285.Text = "Açma Devresi Arızalı"
        Me.CheckBox285.UseVisualStyleBackColor = True
        '
        'CheckBox286
        '
        Me.CheckBox286.AutoSize = True
        Me.CheckBox286.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox286.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox286.Name = "CheckBox286"
        Me.CheckBox286.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox286.TabIndex = 88
        Me.CheckBox286.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox286.UseVisualStyleBackColor = True
        '
        'CheckBox287
        '
        Me.CheckBox287.AutoSize = True
        Me.CheckBox287.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox287.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox287.Name = "CheckBox287"
        Me.CheckBox287.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox287.TabIndex = 87
        Me.CheckBox287.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox287.UseVisualStyleBackColor = True
        '
        'CheckBox288
        '
        Me.CheckBox288.AutoSize = True
        Me.CheckBox288.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox288.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox288.Name = "CheckBox288"
        Me.CheckBox288.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox288.TabIndex = 86
        Me.CheckBox288.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox288.UseVisualStyleBackColor = True
        '
        'CheckBox289
        '
        Me.CheckBox289.AutoSize = True
        Me.CheckBox289.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox289.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox289.Name = "CheckBox289"
        Me.CheckBox289.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox289.TabIndex = 85
        Me.CheckBox289.Text = "5. Giriş Kontağı"
        Me.CheckBox289.UseVisualStyleBackColor = True
        '
        'CheckBox290
        '
        Me.CheckBox290.AutoSize = True
        Me.CheckBox290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox290.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox290.Name = "CheckBox290"
        Me.CheckBox290.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox290.TabIndex = 84
        Me.CheckBox290.Text = "4. Giriş Kontağı"
        Me.CheckBox290.UseVisualStyleBackColor = True
        '
        'CheckBox291
        '
        Me.CheckBox291.AutoSize = True
        Me.CheckBox291.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox291.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox291.Name = "CheckBox291"
        Me.CheckBox291.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox291.TabIndex = 83
        Me.CheckBox291.Text = "3. Giriş Kontağı"
        Me.CheckBox291.UseVisualStyleBackColor = True
        '
        'CheckBox292
        '
        Me.CheckBox292.AutoSize = True
        Me.CheckBox292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox292.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox292.Name = "CheckBox292"
        Me.CheckBox292.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox292.TabIndex = 82
        Me.CheckBox292.Text = "2. Giriş Kontağı"
        Me.CheckBox292.UseVisualStyleBackColor = True
        '
        'CheckBox293
        '
        Me.CheckBox293.AutoSize = True
        Me.CheckBox293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox293.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox293.Name = "CheckBox293"
        Me.CheckBox293.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox293.TabIndex = 81
        Me.CheckBox293.Text = "1. Giriş Kontağı"
        Me.CheckBox293.UseVisualStyleBackColor = True
        '
        'CheckBox294
        '
        Me.CheckBox294.AutoSize = True
        Me.CheckBox294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox294.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox294.Name = "CheckBox294"
        Me.CheckBox294.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox294.TabIndex = 80
        Me.CheckBox294.Text = "O.T.K. Etkisiz"
        Me.CheckBox294.UseVisualStyleBackColor = True
        '
        'CheckBox295
        '
        Me.CheckBox295.AutoSize = True
        Me.CheckBox295.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox295.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox295.Name = "CheckBox295"
        Me.CheckBox295.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox295.TabIndex = 79
        Me.CheckBox295.Text = "O.T.K. Etkili"
        Me.CheckBox295.UseVisualStyleBackColor = True
        '
        'CheckBox296
        '
        Me.CheckBox296.AutoSize = True
        Me.CheckBox296.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox296.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox296.Name = "CheckBox296"
        Me.CheckBox296.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox296.TabIndex = 78
        Me.CheckBox296.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox296.UseVisualStyleBackColor = True
        '
        'CheckBox297
        '
        Me.CheckBox297.AutoSize = True
        Me.CheckBox297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox297.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox297.Name = "CheckBox297"
        Me.CheckBox297.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox297.TabIndex = 77
        Me.CheckBox297.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox297.UseVisualStyleBackColor = True
        '
        'CheckBox298
        '
        Me.CheckBox298.AutoSize = True
        Me.CheckBox298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox298.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox298.Name = "CheckBox298"
        Me.CheckBox298.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox298.TabIndex = 76
        Me.CheckBox298.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox298.UseVisualStyleBackColor = True
        '
        'CheckBox299
        '
        Me.CheckBox299.AutoSize = True
        Me.CheckBox299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox299.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox299.Name = "CheckBox299"
        Me.CheckBox299.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox299.TabIndex = 75
        Me.CheckBox299.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox299.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 16)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(209, 18)
        Me.Label124.TabIndex = 5
        Me.Label124.Text = "Görev Atanacak Çıkış Kontağı:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"1. Çıkış Kontağı", "2. Çıkış Kontağı", "3. Çıkış Kontağı", "4. Çıkış Kontağı", "5. Çıkış Kontağı"})
        Me.ComboBox2.Location = New System.Drawing.Point(6, 37)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(135, 26)
        Me.ComboBox2.TabIndex = 4
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox34)
        Me.TabPage14.Controls.Add(Me.GroupBox40)
        Me.TabPage14.Controls.Add(Me.GroupBox41)
        Me.TabPage14.Controls.Add(Me.GroupBox42)
        Me.TabPage14.Controls.Add(Me.GroupBox43)
        Me.TabPage14.Controls.Add(Me.Label125)
        Me.TabPage14.Controls.Add(Me.ComboBox3)
        Me.TabPage14.Location = New System.Drawing.Point(4, 27)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(852, 549)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "Giriş Kontaklarına Görev Atama"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox34.Controls.Add(Me.CheckBox187)
        Me.GroupBox34.Controls.Add(Me.CheckBox188)
        Me.GroupBox34.Controls.Add(Me.CheckBox189)
        Me.GroupBox34.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox34.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox34.TabIndex = 19
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = " 5. Giriş Kontağı Görevleri:"
        Me.GroupBox34.Visible = False
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox187.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(222, 22)
        Me.CheckBox187.TabIndex = 29
        Me.CheckBox187.Text = "2. Ayar Grubunu Etkinleştirme"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox188.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(253, 22)
        Me.CheckBox188.TabIndex = 28
        Me.CheckBox188.Text = "Otomatik Tekrar Kapama Kilitleme"
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox189.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(157, 22)
        Me.CheckBox189.TabIndex = 27
        Me.CheckBox189.Text = "Uzaktan Resetleme"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox40.Controls.Add(Me.CheckBox349)
        Me.GroupBox40.Controls.Add(Me.CheckBox350)
        Me.GroupBox40.Controls.Add(Me.CheckBox351)
        Me.GroupBox40.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox40.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox40.TabIndex = 18
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = " 4. Giriş Kontağı Görevleri:"
        Me.GroupBox40.Visible = False
        '
        'CheckBox349
        '
        Me.CheckBox349.AutoSize = True
        Me.CheckBox349.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox349.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox349.Name = "CheckBox349"
        Me.CheckBox349.Size = New System.Drawing.Size(222, 22)
        Me.CheckBox349.TabIndex = 29
        Me.CheckBox349.Text = "2. Ayar Grubunu Etkinleştirme"
        Me.CheckBox349.UseVisualStyleBackColor = True
        '
        'CheckBox350
        '
        Me.CheckBox350.AutoSize = True
        Me.CheckBox350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox350.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox350.Name = "CheckBox350"
        Me.CheckBox350.Size = New System.Drawing.Size(253, 22)
        Me.CheckBox350.TabIndex = 28
        Me.CheckBox350.Text = "Otomatik Tekrar Kapama Kilitleme"
        Me.CheckBox350.UseVisualStyleBackColor = True
        '
        'CheckBox351
        '
        Me.CheckBox351.AutoSize = True
        Me.CheckBox351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox351.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox351.Name = "CheckBox351"
        Me.CheckBox351.Size = New System.Drawing.Size(157, 22)
        Me.CheckBox351.TabIndex = 27
        Me.CheckBox351.Text = "Uzaktan Resetleme"
        Me.CheckBox351.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox41.Controls.Add(Me.CheckBox376)
        Me.GroupBox41.Controls.Add(Me.CheckBox377)
        Me.GroupBox41.Controls.Add(Me.CheckBox378)
        Me.GroupBox41.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox41.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox41.TabIndex = 17
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = " 3. Giriş Kontağı Görevleri:"
        Me.GroupBox41.Visible = False
        '
        'CheckBox376
        '
        Me.CheckBox376.AutoSize = True
        Me.CheckBox376.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox376.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox376.Name = "CheckBox376"
        Me.CheckBox376.Size = New System.Drawing.Size(222, 22)
        Me.CheckBox376.TabIndex = 29
        Me.CheckBox376.Text = "2. Ayar Grubunu Etkinleştirme"
        Me.CheckBox376.UseVisualStyleBackColor = True
        '
        'CheckBox377
        '
        Me.CheckBox377.AutoSize = True
        Me.CheckBox377.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox377.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox377.Name = "CheckBox377"
        Me.CheckBox377.Size = New System.Drawing.Size(253, 22)
        Me.CheckBox377.TabIndex = 28
        Me.CheckBox377.Text = "Otomatik Tekrar Kapama Kilitleme"
        Me.CheckBox377.UseVisualStyleBackColor = True
        '
        'CheckBox378
        '
        Me.CheckBox378.AutoSize = True
        Me.CheckBox378.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox378.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox378.Name = "CheckBox378"
        Me.CheckBox378.Size = New System.Drawing.Size(157, 22)
        Me.CheckBox378.TabIndex = 27
        Me.CheckBox378.Text = "Uzaktan Resetleme"
        Me.CheckBox378.UseVisualStyleBackColor = True
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox42.Controls.Add(Me.CheckBox403)
        Me.GroupBox42.Controls.Add(Me.CheckBox404)
        Me.GroupBox42.Controls.Add(Me.CheckBox405)
        Me.GroupBox42.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox42.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox42.TabIndex = 16
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = " 2. Giriş Kontağı Görevleri:"
        Me.GroupBox42.Visible = False
        '
        'CheckBox403
        '
        Me.CheckBox403.AutoSize = True
        Me.CheckBox403.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox403.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox403.Name = "CheckBox403"
        Me.CheckBox403.Size = New System.Drawing.Size(222, 22)
        Me.CheckBox403.TabIndex = 29
        Me.CheckBox403.Text = "2. Ayar Grubunu Etkinleştirme"
        Me.CheckBox403.UseVisualStyleBackColor = True
        '
        'CheckBox404
        '
        Me.CheckBox404.AutoSize = True
        Me.CheckBox404.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox404.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox404.Name = "CheckBox404"
        Me.CheckBox404.Size = New System.Drawing.Size(253, 22)
        Me.CheckBox404.TabIndex = 28
        Me.CheckBox404.Text = "Otomatik Tekrar Kapama Kilitleme"
        Me.CheckBox404.UseVisualStyleBackColor = True
        '
        'CheckBox405
        '
        Me.CheckBox405.AutoSize = True
        Me.CheckBox405.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox405.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox405.Name = "CheckBox405"
        Me.CheckBox405.Size = New System.Drawing.Size(157, 22)
        Me.CheckBox405.TabIndex = 27
        Me.CheckBox405.Text = "Uzaktan Resetleme"
        Me.CheckBox405.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox43.Controls.Add(Me.CheckBox430)
        Me.GroupBox43.Controls.Add(Me.CheckBox431)
        Me.GroupBox43.Controls.Add(Me.CheckBox432)
        Me.GroupBox43.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox43.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox43.TabIndex = 15
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = " 1. Giriş Kontağı Görevleri:"
        Me.GroupBox43.Visible = False
        '
        'CheckBox430
        '
        Me.CheckBox430.AutoSize = True
        Me.CheckBox430.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox430.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox430.Name = "CheckBox430"
        Me.CheckBox430.Size = New System.Drawing.Size(222, 22)
        Me.CheckBox430.TabIndex = 29
        Me.CheckBox430.Text = "2. Ayar Grubunu Etkinleştirme"
        Me.CheckBox430.UseVisualStyleBackColor = True
        '
        'CheckBox431
        '
        Me.CheckBox431.AutoSize = True
        Me.CheckBox431.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox431.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox431.Name = "CheckBox431"
        Me.CheckBox431.Size = New System.Drawing.Size(253, 22)
        Me.CheckBox431.TabIndex = 28
        Me.CheckBox431.Text = "Otomatik Tekrar Kapama Kilitleme"
        Me.CheckBox431.UseVisualStyleBackColor = True
        '
        'CheckBox432
        '
        Me.CheckBox432.AutoSize = True
        Me.CheckBox432.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox432.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox432.Name = "CheckBox432"
        Me.CheckBox432.Size = New System.Drawing.Size(157, 22)
        Me.CheckBox432.TabIndex = 27
        Me.CheckBox432.Text = "Uzaktan Resetleme"
        Me.CheckBox432.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(6, 16)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(207, 18)
        Me.Label125.TabIndex = 7
        Me.Label125.Text = "Görev Atanacak Giriş Kontağı:"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"1. Giriş Kontağı", "2. Giriş Kontağı", "3. Giriş Kontağı", "4. Giriş Kontağı", "5. Giriş Kontağı"})
        Me.ComboBox3.Location = New System.Drawing.Point(6, 37)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(135, 26)
        Me.ComboBox3.TabIndex = 6
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel33)
        Me.TabPage5.Controls.Add(Me.Panel35)
        Me.TabPage5.Controls.Add(Me.Panel34)
        Me.TabPage5.Controls.Add(Me.Panel31)
        Me.TabPage5.Controls.Add(Me.GroupBox47)
        Me.TabPage5.Controls.Add(Me.incekontrol)
        Me.TabPage5.Controls.Add(Me.toplam10aaa)
        Me.TabPage5.Controls.Add(Me.toplam8aaa)
        Me.TabPage5.Controls.Add(Me.toplam6aaa)
        Me.TabPage5.Controls.Add(Me.toplam4aaa)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.toplam2aaa)
        Me.TabPage5.Controls.Add(Me.toplam10aa)
        Me.TabPage5.Controls.Add(Me.toplam8aa)
        Me.TabPage5.Controls.Add(Me.toplam6aa)
        Me.TabPage5.Controls.Add(Me.toplam4aa)
        Me.TabPage5.Controls.Add(Me.toplam2aa)
        Me.TabPage5.Controls.Add(Me.toplam10a)
        Me.TabPage5.Controls.Add(Me.toplam8a)
        Me.TabPage5.Controls.Add(Me.toplam6a)
        Me.TabPage5.Controls.Add(Me.toplam4a)
        Me.TabPage5.Controls.Add(Me.toplam2a)
        Me.TabPage5.Controls.Add(Me.toplam10)
        Me.TabPage5.Controls.Add(Me.toplam9)
        Me.TabPage5.Controls.Add(Me.toplam8)
        Me.TabPage5.Controls.Add(Me.toplam7)
        Me.TabPage5.Controls.Add(Me.toplam6)
        Me.TabPage5.Controls.Add(Me.toplam5)
        Me.TabPage5.Controls.Add(Me.toplam4)
        Me.TabPage5.Controls.Add(Me.toplam3)
        Me.TabPage5.Controls.Add(Me.toplam2)
        Me.TabPage5.Controls.Add(Me.toplam)
        Me.TabPage5.Controls.Add(Me.showbuyoksa2)
        Me.TabPage5.Controls.Add(Me.showbuyoksa)
        Me.TabPage5.Controls.Add(Me.showmonth)
        Me.TabPage5.Controls.Add(Me.showyear)
        Me.TabPage5.Controls.Add(Me.atemp5)
        Me.TabPage5.Controls.Add(Me.atemp4)
        Me.TabPage5.Controls.Add(Me.atemp3)
        Me.TabPage5.Controls.Add(Me.atemp2)
        Me.TabPage5.Controls.Add(Me.atemp1)
        Me.TabPage5.Controls.Add(Me.atemp)
        Me.TabPage5.Controls.Add(Me.Hincekontrol4)
        Me.TabPage5.Controls.Add(Me.Hincekontrol3)
        Me.TabPage5.Controls.Add(Me.Hincekontrol2)
        Me.TabPage5.Controls.Add(Me.Hincekontrol1)
        Me.TabPage5.Controls.Add(Me.Hincekontrol)
        Me.TabPage5.Controls.Add(Me.incekontrol4)
        Me.TabPage5.Controls.Add(Me.incekontrol3)
        Me.TabPage5.Controls.Add(Me.incekontrol2)
        Me.TabPage5.Controls.Add(Me.incekontrol1)
        Me.TabPage5.Controls.Add(Me.temp5)
        Me.TabPage5.Controls.Add(Me.temp4)
        Me.TabPage5.Controls.Add(Me.temp3)
        Me.TabPage5.Controls.Add(Me.temp)
        Me.TabPage5.Controls.Add(Me.temp2)
        Me.TabPage5.Controls.Add(Me.GroupBox46)
        Me.TabPage5.Controls.Add(Me.ekranyedek)
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Controls.Add(Me.GroupBox44)
        Me.TabPage5.Controls.Add(Me.GroupBox45)
        Me.TabPage5.Controls.Add(Me.GroupBox28)
        Me.TabPage5.Controls.Add(Me.ekran)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(866, 584)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Ayarları Gönder"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.Location = New System.Drawing.Point(474, 262)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(266, 178)
        Me.Panel33.TabIndex = 98
        Me.Panel33.Visible = False
        '
        'Panel35
        '
        Me.Panel35.Location = New System.Drawing.Point(126, 262)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(266, 178)
        Me.Panel35.TabIndex = 100
        Me.Panel35.Visible = False
        '
        'Panel34
        '
        Me.Panel34.Location = New System.Drawing.Point(474, 72)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(266, 131)
        Me.Panel34.TabIndex = 99
        Me.Panel34.Visible = False
        '
        'Panel31
        '
        Me.Panel31.Location = New System.Drawing.Point(126, 72)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(266, 131)
        Me.Panel31.TabIndex = 16
        Me.Panel31.Visible = False
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox47.Controls.Add(Me.Button10)
        Me.GroupBox47.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox47.Location = New System.Drawing.Point(618, 458)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(234, 103)
        Me.GroupBox47.TabIndex = 97
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Bağlantı Koparsa:"
        Me.GroupBox47.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button10.Location = New System.Drawing.Point(15, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(205, 41)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "Kapat"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'incekontrol
        '
        Me.incekontrol.Location = New System.Drawing.Point(13, 430)
        Me.incekontrol.Name = "incekontrol"
        Me.incekontrol.Size = New System.Drawing.Size(15, 24)
        Me.incekontrol.TabIndex = 48
        Me.incekontrol.Visible = False
        '
        'toplam10aaa
        '
        Me.toplam10aaa.Location = New System.Drawing.Point(69, 325)
        Me.toplam10aaa.Name = "toplam10aaa"
        Me.toplam10aaa.Size = New System.Drawing.Size(10, 24)
        Me.toplam10aaa.TabIndex = 94
        Me.toplam10aaa.Visible = False
        '
        'toplam8aaa
        '
        Me.toplam8aaa.Location = New System.Drawing.Point(53, 325)
        Me.toplam8aaa.Name = "toplam8aaa"
        Me.toplam8aaa.Size = New System.Drawing.Size(10, 24)
        Me.toplam8aaa.TabIndex = 93
        Me.toplam8aaa.Visible = False
        '
        'toplam6aaa
        '
        Me.toplam6aaa.Location = New System.Drawing.Point(37, 325)
        Me.toplam6aaa.Name = "toplam6aaa"
        Me.toplam6aaa.Size = New System.Drawing.Size(10, 24)
        Me.toplam6aaa.TabIndex = 92
        Me.toplam6aaa.Visible = False
        '
        'toplam4aaa
        '
        Me.toplam4aaa.Location = New System.Drawing.Point(21, 325)
        Me.toplam4aaa.Name = "toplam4aaa"
        Me.toplam4aaa.Size = New System.Drawing.Size(10, 24)
        Me.toplam4aaa.TabIndex = 91
        Me.toplam4aaa.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.ProgressBar2)
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Location = New System.Drawing.Point(488, 225)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(234, 215)
        Me.GroupBox3.TabIndex = 41
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Röleden Ayarları Almak İçin:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Enabled = False
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(15, 151)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(204, 41)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "3) Seçeneklere Yerleştir"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(15, 39)
        Me.ProgressBar2.Maximum = 10
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(204, 41)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.TabIndex = 40
        Me.ProgressBar2.Visible = False
    End Sub

#End Region

    End Class
