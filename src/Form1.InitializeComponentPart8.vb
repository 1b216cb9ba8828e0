Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'cikis4a
        '
        Me.cikis4a.Name = "cikis4a"
        Me.cikis4a.Size = New System.Drawing.Size(54, 18)
        Me.cikis4a.TabIndex = 123
        Me.cikis4a.Text = "cikis4a"
        Me.cikis4a.Visible = False
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.CheckBox158)
        Me.Panel19.Controls.Add(Me.CheckBox159)
        Me.Panel19.Controls.Add(Me.CheckBox177)
        Me.Panel19.Controls.Add(Me.Label161)
        Me.Panel19.Controls.Add(Me.Label162)
        Me.Panel19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel19.Location = New System.Drawing.Point(215, 84)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(247, 22)
        Me.Panel19.TabIndex = 112
        Me.Panel19.Visible = False
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox158.TabIndex = 61
        Me.CheckBox158.Text = "R>>>"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox159.TabIndex = 59
        Me.CheckBox159.Text = "T>>>"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox177.TabIndex = 60
        Me.CheckBox177.Text = "S>>>"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(3, 3)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(13, 18)
        Me.Label161.TabIndex = 64
        Me.Label161.Text = "("
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(221, 3)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(13, 18)
        Me.Label162.TabIndex = 67
        Me.Label162.Text = ")"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.CheckBox178)
        Me.Panel20.Controls.Add(Me.CheckBox179)
        Me.Panel20.Controls.Add(Me.CheckBox180)
        Me.Panel20.Controls.Add(Me.Label163)
        Me.Panel20.Controls.Add(Me.Label164)
        Me.Panel20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel20.Location = New System.Drawing.Point(215, 56)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(247, 22)
        Me.Panel20.TabIndex = 111
        Me.Panel20.Visible = False
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox178.TabIndex = 61
        Me.CheckBox178.Text = "R>>"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox179.TabIndex = 59
        Me.CheckBox179.Text = "T>>"
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox180.TabIndex = 60
        Me.CheckBox180.Text = "S>>"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(3, 3)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(13, 18)
        Me.Label163.TabIndex = 64
        Me.Label163.Text = "("
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(221, 3)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(13, 18)
        Me.Label164.TabIndex = 67
        Me.Label164.Text = ")"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.CheckBox184)
        Me.Panel21.Controls.Add(Me.CheckBox185)
        Me.Panel21.Controls.Add(Me.CheckBox186)
        Me.Panel21.Controls.Add(Me.Label165)
        Me.Panel21.Controls.Add(Me.Label166)
        Me.Panel21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel21.Location = New System.Drawing.Point(215, 28)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(247, 22)
        Me.Panel21.TabIndex = 110
        Me.Panel21.Visible = False
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox184.TabIndex = 61
        Me.CheckBox184.Text = "R>"
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox185.TabIndex = 59
        Me.CheckBox185.Text = "T>"
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox186.TabIndex = 60
        Me.CheckBox186.Text = "S>"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(3, 3)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(13, 18)
        Me.Label165.TabIndex = 64
        Me.Label165.Text = "("
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(221, 3)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(13, 18)
        Me.Label166.TabIndex = 67
        Me.Label166.Text = ")"
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox190.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox190.TabIndex = 109
        Me.CheckBox190.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox191.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox191.TabIndex = 108
        Me.CheckBox191.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox192.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox192.TabIndex = 107
        Me.CheckBox192.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox181.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox181.TabIndex = 106
        Me.CheckBox181.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox182.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox182.TabIndex = 105
        Me.CheckBox182.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox183.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox183.TabIndex = 104
        Me.CheckBox183.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox195.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox195.TabIndex = 89
        Me.CheckBox195.Text = "Açma Devresi Arızalı"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox196.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox196.TabIndex = 88
        Me.CheckBox196.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox197.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox197.TabIndex = 87
        Me.CheckBox197.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckBox198
        '
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox198.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox198.TabIndex = 86
        Me.CheckBox198.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox199.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox199.TabIndex = 85
        Me.CheckBox199.Text = "5. Giriş Kontağı"
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox200.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox200.TabIndex = 84
        Me.CheckBox200.Text = "4. Giriş Kontağı"
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox201.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox201.TabIndex = 83
        Me.CheckBox201.Text = "3. Giriş Kontağı"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox202.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox202.TabIndex = 82
        Me.CheckBox202.Text = "2. Giriş Kontağı"
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox203.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox203.TabIndex = 81
        Me.CheckBox203.Text = "1. Giriş Kontağı"
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox204
        '
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox204.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox204.TabIndex = 80
        Me.CheckBox204.Text = "O.T.K. Etkisiz"
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox205.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox205.TabIndex = 79
        Me.CheckBox205.Text = "O.T.K. Etkili"
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckBox206
        '
        Me.CheckBox206.AutoSize = True
        Me.CheckBox206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox206.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox206.TabIndex = 78
        Me.CheckBox206.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox207.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox207.TabIndex = 77
        Me.CheckBox207.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox208.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox208.TabIndex = 76
        Me.CheckBox208.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox209.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox209.TabIndex = 75
        Me.CheckBox209.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox37.Controls.Add(Me.binarycikis3b)
        Me.GroupBox37.Controls.Add(Me.binarycikis3a)
        Me.GroupBox37.Controls.Add(Me.cikis3b)
        Me.GroupBox37.Controls.Add(Me.cikis3a)
        Me.GroupBox37.Controls.Add(Me.Panel22)
        Me.GroupBox37.Controls.Add(Me.Panel23)
        Me.GroupBox37.Controls.Add(Me.Panel24)
        Me.GroupBox37.Controls.Add(Me.CheckBox220)
        Me.GroupBox37.Controls.Add(Me.CheckBox221)
        Me.GroupBox37.Controls.Add(Me.CheckBox222)
        Me.GroupBox37.Controls.Add(Me.CheckBox214)
        Me.GroupBox37.Controls.Add(Me.CheckBox215)
        Me.GroupBox37.Controls.Add(Me.CheckBox216)
        Me.GroupBox37.Controls.Add(Me.CheckBox225)
        Me.GroupBox37.Controls.Add(Me.CheckBox226)
        Me.GroupBox37.Controls.Add(Me.CheckBox227)
        Me.GroupBox37.Controls.Add(Me.CheckBox228)
        Me.GroupBox37.Controls.Add(Me.CheckBox229)
        Me.GroupBox37.Controls.Add(Me.CheckBox230)
        Me.GroupBox37.Controls.Add(Me.CheckBox231)
        Me.GroupBox37.Controls.Add(Me.CheckBox232)
        Me.GroupBox37.Controls.Add(Me.CheckBox233)
        Me.GroupBox37.Controls.Add(Me.CheckBox234)
        Me.GroupBox37.Controls.Add(Me.CheckBox235)
        Me.GroupBox37.Controls.Add(Me.CheckBox236)
        Me.GroupBox37.Controls.Add(Me.CheckBox237)
        Me.GroupBox37.Controls.Add(Me.CheckBox238)
        Me.GroupBox37.Controls.Add(Me.CheckBox239)
        Me.GroupBox37.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox37.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox37.TabIndex = 12
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = " 3. Çıkış Kontağı Görevleri:"
        Me.GroupBox37.Visible = False
        '
        'binarycikis3b
        '
        Me.binarycikis3b.AutoSize = True
        Me.binarycikis3b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis3b.Location = New System.Drawing.Point(549, 115)
        Me.binarycikis3b.Name = "binarycikis3b"
        Me.binarycikis3b.Size = New System.Drawing.Size(62, 18)
        Me.binarycikis3b.TabIndex = 134
        Me.binarycikis3b.Text = "label222"
        Me.binarycikis3b.Visible = False
        '
        'binarycikis3a
        '
        Me.binarycikis3a.AutoSize = True
        Me.binarycikis3a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis3a.Location = New System.Drawing.Point(552, 90)
        Me.binarycikis3a.Name = "binarycikis3a"
        Me.binarycikis3a.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis3a.TabIndex = 133
        Me.binarycikis3a.Text = "Label22"
        Me.binarycikis3a.Visible = False
        '
        'cikis3b
        '
        Me.cikis3b.AutoSize = True
        Me.cikis3b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis3b.Location = New System.Drawing.Point(545, 45)
        Me.cikis3b.Name = "cikis3b"
        Me.cikis3b.Size = New System.Drawing.Size(54, 18)
        Me.cikis3b.TabIndex = 132
        Me.cikis3b.Text = "cikis3b"
        Me.cikis3b.Visible = False
        '
        'cikis3a
        '
        Me.cikis3a.AutoSize = True
        Me.cikis3a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis3a.Location = New System.Drawing.Point(548, 20)
        Me.cikis3a.Name = "cikis3a"
        Me.cikis3a.Size = New System.Drawing.Size(54, 18)
        Me.cikis3a.TabIndex = 131
        Me.cikis3a.Text = "cikis3a"
        Me.cikis3a.Visible = False
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.CheckBox193)
        Me.Panel22.Controls.Add(Me.CheckBox194)
        Me.Panel22.Controls.Add(Me.CheckBox210)
        Me.Panel22.Controls.Add(Me.Label167)
        Me.Panel22.Controls.Add(Me.Label168)
        Me.Panel22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel22.Location = New System.Drawing.Point(215, 84)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(247, 22)
        Me.Panel22.TabIndex = 112
        Me.Panel22.Visible = False
        '
        'CheckBox193
        '
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox193.TabIndex = 61
        Me.CheckBox193.Text = "R>>>"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'CheckBox194
        '
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox194.TabIndex = 59
        Me.CheckBox194.Text = "T>>>"
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox210.TabIndex = 60
        Me.CheckBox210.Text = "S>>>"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(3, 3)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(13, 18)
        Me.Label167.TabIndex = 64
        Me.Label167.Text = "("
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(221, 3)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(13, 18)
        Me.Label168.TabIndex = 67
        Me.Label168.Text = ")"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.CheckBox211)
        Me.Panel23.Controls.Add(Me.CheckBox212)
        Me.Panel23.Controls.Add(Me.CheckBox213)
        Me.Panel23.Controls.Add(Me.Label169)
        Me.Panel23.Controls.Add(Me.Label170)
        Me.Panel23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel23.Location = New System.Drawing.Point(215, 56)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(247, 22)
        Me.Panel23.TabIndex = 111
        Me.Panel23.Visible = False
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox211.TabIndex = 61
        Me.CheckBox211.Text = "R>>"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox212.TabIndex = 59
        Me.CheckBox212.Text = "T>>"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox213.TabIndex = 60
        Me.CheckBox213.Text = "S>>"
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(3, 3)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(13, 18)
        Me.Label169.TabIndex = 64
        Me.Label169.Text = "("
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(221, 3)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(13, 18)
        Me.Label170.TabIndex = 67
        Me.Label170.Text = ")"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.CheckBox217)
        Me.Panel24.Controls.Add(Me.CheckBox218)
        Me.Panel24.Controls.Add(Me.CheckBox219)
        Me.Panel24.Controls.Add(Me.Label171)
        Me.Panel24.Controls.Add(Me.Label172)
        Me.Panel24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel24.Location = New System.Drawing.Point(215, 28)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(247, 22)
        Me.Panel24.TabIndex = 110
        Me.Panel24.Visible = False
        '
        'CheckBox217
        '
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox217.TabIndex = 61
        Me.CheckBox217.Text = "R>"
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'CheckBox218
        '
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox218.TabIndex = 59
        Me.CheckBox218.Text = "T>"
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox219
        '
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox219.TabIndex = 60
        Me.CheckBox219.Text = "S>"
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(3, 3)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(13, 18)
        Me.Label171.TabIndex = 64
        Me.Label171.Text = "("
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(221, 3)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(13, 18)
        Me.Label172.TabIndex = 67
        Me.Label172.Text = ")"
        '
        'CheckBox220
        '
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox220.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox220.TabIndex = 109
        Me.CheckBox220.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox221.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox221.TabIndex = 108
        Me.CheckBox221.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox222.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox222.TabIndex = 107
        Me.CheckBox222.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox214.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox214.TabIndex = 106
        Me.CheckBox214.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox215.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox215.TabIndex = 105
        Me.CheckBox215.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'CheckBox216
        '
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox216.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox216.TabIndex = 104
        Me.CheckBox216.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox225.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox225.TabIndex = 89
        Me.CheckBox225.Text = "Açma Devresi Arızalı"
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox226.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox226.TabIndex = 88
        Me.CheckBox226.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox227.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox227.TabIndex = 87
        Me.CheckBox227.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'CheckBox228
        '
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox228.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox228.TabIndex = 86
        Me.CheckBox228.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'CheckBox229
        '
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox229.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox229.TabIndex = 85
        Me.CheckBox229.Text = "5. Giriş Kontağı"
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckBox230
        '
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox230.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox230.TabIndex = 84
        Me.CheckBox230.Text = "4. Giriş Kontağı"
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox231.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox231.TabIndex = 83
        Me.CheckBox231.Text = "3. Giriş Kontağı"
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'CheckBox232
        '
        Me.CheckBox232.AutoSize = True
        Me.CheckBox232.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox232.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox232.Name = "CheckBox232"
        Me.CheckBox232.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox232.TabIndex = 82
        Me.CheckBox232.Text = "2. Giriş Kontağı"
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'CheckBox233
        '
        Me.CheckBox233.AutoSize = True
        Me.CheckBox233.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox233.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox233.TabIndex = 81
        Me.CheckBox233.Text = "1. Giriş Kontağı"
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'CheckBox234
        '
        Me.CheckBox234.AutoSize = True
        Me.CheckBox234.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox234.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox234.Name = "CheckBox234"
        Me.CheckBox234.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox234.TabIndex = 80
        Me.CheckBox234.Text = "O.T.K. Etkisiz"
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'CheckBox235
        '
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox235.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox235.TabIndex = 79
        Me.CheckBox235.Text = "O.T.K. Etkili"
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'CheckBox236
        '
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox236.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox236.TabIndex = 78
        Me.CheckBox236.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'CheckBox237
        '
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox237.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox237.TabIndex = 77
        Me.CheckBox237.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'CheckBox238
        '
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox238.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox238.TabIndex = 76
        Me.CheckBox238.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'CheckBox239
        '
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox239.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox239.TabIndex = 75
        Me.CheckBox239.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox38.Controls.Add(Me.binarycikis2b)
        Me.GroupBox38.Controls.Add(Me.binarycikis2a)
        Me.GroupBox38.Controls.Add(Me.cikis2b)
        Me.GroupBox38.Controls.Add(Me.cikis2a)
        Me.GroupBox38.Controls.Add(Me.Panel25)
        Me.GroupBox38.Controls.Add(Me.Panel26)
        Me.GroupBox38.Controls.Add(Me.Panel27)
        Me.GroupBox38.Controls.Add(Me.CheckBox250)
        Me.GroupBox38.Controls.Add(Me.CheckBox251)
        Me.GroupBox38.Controls.Add(Me.CheckBox252)
        Me.GroupBox38.Controls.Add(Me.CheckBox244)
        Me.GroupBox38.Controls.Add(Me.CheckBox245)
        Me.GroupBox38.Controls.Add(Me.CheckBox246)
        Me.GroupBox38.Controls.Add(Me.CheckBox255)
        Me.GroupBox38.Controls.Add(Me.CheckBox256)
        Me.GroupBox38.Controls.Add(Me.CheckBox257)
        Me.GroupBox38.Controls.Add(Me.CheckBox258)
        Me.GroupBox38.Controls.Add(Me.CheckBox259)
        Me.GroupBox38.Controls.Add(Me.CheckBox260)
        Me.GroupBox38.Controls.Add(Me.CheckBox261)
        Me.GroupBox38.Controls.Add(Me.CheckBox262)
        Me.GroupBox38.Controls.Add(Me.CheckBox263)
        Me.GroupBox38.Controls.Add(Me.CheckBox264)
        Me.GroupBox38.Controls.Add(Me.CheckBox265)
        Me.GroupBox38.Controls.Add(Me.CheckBox266)
        Me.GroupBox38.Controls.Add(Me.CheckBox267)
        Me.GroupBox38.Controls.Add(Me.CheckBox268)
        Me.GroupBox38.Controls.Add(Me.CheckBox269)
        Me.GroupBox38.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox38.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox38.TabIndex = 11
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = " 2. Çıkış Kontağı Görevleri:"
        Me.GroupBox38.Visible = False
        '
        'binarycikis2b
        '
        Me.binarycikis2b.AutoSize = True
        Me.binarycikis2b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis2b.Location = New System.Drawing.Point(563, 144)
        Me.binarycikis2b.Name = "binarycikis2b"
        Me.binarycikis2b.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis2b.TabIndex = 140
        Me.binarycikis2b.Text = "Label21"
        Me.binarycikis2b.Visible = False
        '
        'binarycikis2a
        '
        Me.binarycikis2a.AutoSize = True
        Me.binarycikis2a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis2a.Location = New System.Drawing.Point(566, 110)
        Me.binarycikis2a.Name = "binarycikis2a"
        Me.binarycikis2a.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis2a.TabIndex = 139
        Me.binarycikis2a.Text = "Label22"
        Me.binarycikis2a.Visible = False
        '
        'cikis2b
        '
        Me.cikis2b.AutoSize = True
        Me.cikis2b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis2b.Location = New System.Drawing.Point(554, 54)
        Me.cikis2b.Name = "cikis2b"
        Me.cikis2b.Size = New System.Drawing.Size(54, 18)
        Me.cikis2b.TabIndex = 138
        Me.cikis2b.Text = "cikis2b"
        Me.cikis2b.Visible = False
        '
        'cikis2a
        '
        Me.cikis2a.AutoSize = True
        Me.cikis2a.Location = New System.Drawing.Point(557, 20)
        Me.cikis2a.Name = "cikis2a"
        Me.cikis2a.Size = New System.Drawing.Size(54, 18)
        Me.cikis2a.TabIndex = 137
        Me.cikis2a.Text = "cikis2a"
        Me.cikis2a.Visible = False
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.CheckBox223)
        Me.Panel25.Controls.Add(Me.CheckBox224)
        Me.Panel25.Controls.Add(Me.CheckBox240)
        Me.Panel25.Controls.Add(Me.Label173)
        Me.Panel25.Controls.Add(Me.Label174)
        Me.Panel25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel25.Location = New System.Drawing.Point(215, 84)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(247, 22)
        Me.Panel25.TabIndex = 112
        Me.Panel25.Visible = False
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox223.TabIndex = 61
        Me.CheckBox223.Text = "R>>>"
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox224.TabIndex = 59
        Me.CheckBox224.Text = "T>>>"
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'CheckBox240
        '
        Me.CheckBox240.AutoSize = True
        Me.CheckBox240.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox240.TabIndex = 60
        Me.CheckBox240.Text = "S>>>"
        Me.CheckBox240.UseVisualStyleBackColor = True
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(3, 3)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(13, 18)
        Me.Label173.TabIndex = 64
        Me.Label173.Text = "("
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(221, 3)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(13, 18)
        Me.Label174.TabIndex = 67
        Me.Label174.Text = ")"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.CheckBox241)
        Me.Panel26.Controls.Add(Me.CheckBox242)
        Me.Panel26.Controls.Add(Me.CheckBox243)
        Me.Panel26.Controls.Add(Me.Label175)
        Me.Panel26.Controls.Add(Me.Label176)
        Me.Panel26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel26.Location = New System.Drawing.Point(215, 56)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(247, 22)
        Me.Panel26.TabIndex = 111
        Me.Panel26.Visible = False
        '
        'CheckBox241
        '
        Me.CheckBox241.AutoSize = True
        Me.CheckBox241.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox241.TabIndex = 61
        Me.CheckBox241.Text = "R>>"
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'CheckBox242
        '
        Me.CheckBox242.AutoSize = True
        Me.CheckBox242.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox242.TabIndex = 59
        Me.CheckBox242.Text = "T>>"
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'CheckBox243
        '
        Me.CheckBox243.AutoSize = True
        Me.CheckBox243.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox243.TabIndex = 60
        Me.CheckBox243.Text = "S>>"
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(3, 3)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(13, 18)
        Me.Label175.TabIndex = 64
        Me.Label175.Text = "("
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(221, 3)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(13, 18)
        Me.Label176.TabIndex = 67
        Me.Label176.Text = ")"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.CheckBox247)
        Me.Panel27.Controls.Add(Me.CheckBox248)
        Me.Panel27.Controls.Add(Me.CheckBox249)
        Me.Panel27.Controls.Add(Me.Label177)
        Me.Panel27.Controls.Add(Me.Label178)
        Me.Panel27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel27.Location = New System.Drawing.Point(215, 28)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(247, 22)
        Me.Panel27.TabIndex = 110
        Me.Panel27.Visible = False
        '
        'CheckBox247
        '
        Me.CheckBox247.AutoSize = True
        Me.CheckBox247.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox247.Name = "CheckBox247"
        Me.CheckBox247.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox247.TabIndex = 61
        Me.CheckBox247.Text = "R>"
        Me.CheckBox247.UseVisualStyleBackColor = True
        '
        'CheckBox248
        '
        Me.CheckBox248.AutoSize = True
        Me.CheckBox248.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox248.Name = "CheckBox248"
        Me.CheckBox248.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox248.TabIndex = 59
        Me.CheckBox248.Text = "T>"
        Me.CheckBox248.UseVisualStyleBackColor = True
        '
        'CheckBox249
        '
        Me.CheckBox249.AutoSize = True
        Me.CheckBox249.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox249.TabIndex = 60
        Me.CheckBox249.Text = "S>"
        Me.CheckBox249.UseVisualStyleBackColor = True
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(3, 3)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(13, 18)
        Me.Label177.TabIndex = 64
        Me.Label177.Text = "("
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(221, 3)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(13, 18)
        Me.Label178.TabIndex = 67
        Me.Label178.Text = ")"
        '
        'CheckBox250
        '
        Me.CheckBox250.AutoSize = True
        Me.CheckBox250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox250.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox250.Name = "CheckBox250"
        Me.CheckBox250.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox250.TabIndex = 109
        Me.CheckBox250.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox250.UseVisualStyleBackColor = True
        '
        'CheckBox251
        '
        Me.CheckBox251.AutoSize = True
        Me.CheckBox251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox251.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox251.TabIndex = 108
        Me.CheckBox251.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox251.UseVisualStyleBackColor = True
        '
        'CheckBox252
        '
        Me.CheckBox252.AutoSize = True
        Me.CheckBox252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox252.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox252.Name = "CheckBox252"
        Me.CheckBox252.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox252.TabIndex = 107
        Me.CheckBox252.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox252.UseVisualStyleBackColor = True
        '
        'CheckBox244
        '
        Me.CheckBox244.AutoSize = True
        Me.CheckBox244.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox244.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox244.TabIndex = 106
        Me.CheckBox244.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox244.UseVisualStyleBackColor = True
        '
        'CheckBox245
        '
        Me.CheckBox245.AutoSize = True
    End Sub
End Class
