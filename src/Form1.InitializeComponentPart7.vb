Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox75.TabIndex = 80
        Me.CheckBox75.Text = "O.T.K. Etkisiz"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox76.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox76.TabIndex = 79
        Me.CheckBox76.Text = "O.T.K. Etkili"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox77.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox77.TabIndex = 78
        Me.CheckBox77.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox78.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox78.TabIndex = 77
        Me.CheckBox78.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox79.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox79.TabIndex = 76
        Me.CheckBox79.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox80.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox80.TabIndex = 75
        Me.CheckBox80.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox124.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox124.TabIndex = 72
        Me.CheckBox124.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox125.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox125.TabIndex = 71
        Me.CheckBox125.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox29.Controls.Add(Me.PictureBox3)
        Me.GroupBox29.Controls.Add(Me.binaryl5kb)
        Me.GroupBox29.Controls.Add(Me.binaryl5ka)
        Me.GroupBox29.Controls.Add(Me.l5kb)
        Me.GroupBox29.Controls.Add(Me.l5ka)
        Me.GroupBox29.Controls.Add(Me.Panel13)
        Me.GroupBox29.Controls.Add(Me.Panel14)
        Me.GroupBox29.Controls.Add(Me.Panel15)
        Me.GroupBox29.Controls.Add(Me.CheckBox22)
        Me.GroupBox29.Controls.Add(Me.CheckBox29)
        Me.GroupBox29.Controls.Add(Me.CheckBox30)
        Me.GroupBox29.Controls.Add(Me.CheckBox38)
        Me.GroupBox29.Controls.Add(Me.CheckBox39)
        Me.GroupBox29.Controls.Add(Me.CheckBox40)
        Me.GroupBox29.Controls.Add(Me.CheckBox41)
        Me.GroupBox29.Controls.Add(Me.CheckBox42)
        Me.GroupBox29.Controls.Add(Me.CheckBox43)
        Me.GroupBox29.Controls.Add(Me.CheckBox44)
        Me.GroupBox29.Controls.Add(Me.CheckBox45)
        Me.GroupBox29.Controls.Add(Me.CheckBox46)
        Me.GroupBox29.Controls.Add(Me.CheckBox47)
        Me.GroupBox29.Controls.Add(Me.CheckBox48)
        Me.GroupBox29.Controls.Add(Me.CheckBox49)
        Me.GroupBox29.Controls.Add(Me.CheckBox50)
        Me.GroupBox29.Controls.Add(Me.CheckBox51)
        Me.GroupBox29.Controls.Add(Me.CheckBox52)
        Me.GroupBox29.Controls.Add(Me.CheckBox53)
        Me.GroupBox29.Controls.Add(Me.CheckBox127)
        Me.GroupBox29.Controls.Add(Me.CheckBox128)
        Me.GroupBox29.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox29.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox29.TabIndex = 5
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = " Led 5 Kırmızı Görevleri:"
        Me.GroupBox29.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(545, 23)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(133, 150)
        Me.PictureBox3.TabIndex = 132
        Me.PictureBox3.TabStop = False
        '
        'binaryl5kb
        '
        Me.binaryl5kb.AutoSize = True
        Me.binaryl5kb.Location = New System.Drawing.Point(612, 373)
        Me.binaryl5kb.Name = "binaryl5kb"
        Me.binaryl5kb.Size = New System.Drawing.Size(59, 18)
        Me.binaryl5kb.TabIndex = 131
        Me.binaryl5kb.Text = "Label21"
        Me.binaryl5kb.Visible = False
        '
        'binaryl5ka
        '
        Me.binaryl5ka.AutoSize = True
        Me.binaryl5ka.Location = New System.Drawing.Point(612, 346)
        Me.binaryl5ka.Name = "binaryl5ka"
        Me.binaryl5ka.Size = New System.Drawing.Size(59, 18)
        Me.binaryl5ka.TabIndex = 130
        Me.binaryl5ka.Text = "Label22"
        Me.binaryl5ka.Visible = False
        '
        'l5kb
        '
        Me.l5kb.AutoSize = True
        Me.l5kb.Location = New System.Drawing.Point(613, 302)
        Me.l5kb.Name = "l5kb"
        Me.l5kb.Size = New System.Drawing.Size(35, 18)
        Me.l5kb.TabIndex = 129
        Me.l5kb.Text = "l5kb"
        Me.l5kb.Visible = False
        '
        'l5ka
        '
        Me.l5ka.AutoSize = True
        Me.l5ka.Location = New System.Drawing.Point(613, 279)
        Me.l5ka.Name = "l5ka"
        Me.l5ka.Size = New System.Drawing.Size(35, 18)
        Me.l5ka.TabIndex = 128
        Me.l5ka.Text = "l5ka"
        Me.l5ka.Visible = False
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.CheckBox31)
        Me.Panel13.Controls.Add(Me.CheckBox32)
        Me.Panel13.Controls.Add(Me.CheckBox33)
        Me.Panel13.Controls.Add(Me.Label149)
        Me.Panel13.Controls.Add(Me.Label150)
        Me.Panel13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel13.Location = New System.Drawing.Point(215, 84)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(247, 22)
        Me.Panel13.TabIndex = 109
        Me.Panel13.Visible = False
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox31.TabIndex = 61
        Me.CheckBox31.Text = "R>>>"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox32.TabIndex = 59
        Me.CheckBox32.Text = "T>>>"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox33.TabIndex = 60
        Me.CheckBox33.Text = "S>>>"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(3, 3)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(13, 18)
        Me.Label149.TabIndex = 64
        Me.Label149.Text = "("
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(221, 3)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(13, 18)
        Me.Label150.TabIndex = 67
        Me.Label150.Text = ")"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.CheckBox34)
        Me.Panel14.Controls.Add(Me.CheckBox35)
        Me.Panel14.Controls.Add(Me.CheckBox36)
        Me.Panel14.Controls.Add(Me.Label151)
        Me.Panel14.Controls.Add(Me.Label152)
        Me.Panel14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel14.Location = New System.Drawing.Point(215, 56)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(247, 22)
        Me.Panel14.TabIndex = 108
        Me.Panel14.Visible = False
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox34.TabIndex = 61
        Me.CheckBox34.Text = "R>>"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox35.TabIndex = 59
        Me.CheckBox35.Text = "T>>"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox36.TabIndex = 60
        Me.CheckBox36.Text = "S>>"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(3, 3)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(13, 18)
        Me.Label151.TabIndex = 64
        Me.Label151.Text = "("
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(221, 3)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(13, 18)
        Me.Label152.TabIndex = 67
        Me.Label152.Text = ")"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.CheckBox37)
        Me.Panel15.Controls.Add(Me.CheckBox54)
        Me.Panel15.Controls.Add(Me.CheckBox116)
        Me.Panel15.Controls.Add(Me.Label153)
        Me.Panel15.Controls.Add(Me.Label154)
        Me.Panel15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel15.Location = New System.Drawing.Point(215, 28)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(247, 22)
        Me.Panel15.TabIndex = 107
        Me.Panel15.Visible = False
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox37.TabIndex = 61
        Me.CheckBox37.Text = "R>"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox54.TabIndex = 59
        Me.CheckBox54.Text = "T>"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox116.TabIndex = 60
        Me.CheckBox116.Text = "S>"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(3, 3)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(13, 18)
        Me.Label153.TabIndex = 64
        Me.Label153.Text = "("
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(221, 3)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(13, 18)
        Me.Label154.TabIndex = 67
        Me.Label154.Text = ")"
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox22.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox22.TabIndex = 106
        Me.CheckBox22.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox29.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox29.TabIndex = 105
        Me.CheckBox29.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox30.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox30.TabIndex = 104
        Me.CheckBox30.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox38.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox38.TabIndex = 90
        Me.CheckBox38.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox39.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox39.TabIndex = 89
        Me.CheckBox39.Text = "Açma Devresi Arızalı"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox40.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox40.TabIndex = 88
        Me.CheckBox40.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox41.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox41.TabIndex = 87
        Me.CheckBox41.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox42.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox42.TabIndex = 86
        Me.CheckBox42.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox43.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox43.TabIndex = 85
        Me.CheckBox43.Text = "5. Giriş Kontağı"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox44.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox44.TabIndex = 84
        Me.CheckBox44.Text = "4. Giriş Kontağı"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox45.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox45.TabIndex = 83
        Me.CheckBox45.Text = "3. Giriş Kontağı"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox46.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox46.TabIndex = 82
        Me.CheckBox46.Text = "2. Giriş Kontağı"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox47.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox47.TabIndex = 81
        Me.CheckBox47.Text = "1. Giriş Kontağı"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox48.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox48.TabIndex = 80
        Me.CheckBox48.Text = "O.T.K. Etkisiz"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox49.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox49.TabIndex = 79
        Me.CheckBox49.Text = "O.T.K. Etkili"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox50.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox50.TabIndex = 78
        Me.CheckBox50.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox51.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox51.TabIndex = 77
        Me.CheckBox51.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox52.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox52.TabIndex = 76
        Me.CheckBox52.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox53.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox53.TabIndex = 75
        Me.CheckBox53.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox127.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox127.TabIndex = 72
        Me.CheckBox127.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox128.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox128.TabIndex = 71
        Me.CheckBox128.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 16)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(146, 18)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = "Görev Atanacak Led:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Led 5 Kırmızı", "Led 6 Yeşil", "Led 6 Kırmızı", "Led 7 Yeşil", "Led 7 Kırmızı"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 37)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(135, 26)
        Me.ComboBox1.TabIndex = 0
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox35)
        Me.TabPage13.Controls.Add(Me.GroupBox36)
        Me.TabPage13.Controls.Add(Me.GroupBox37)
        Me.TabPage13.Controls.Add(Me.GroupBox38)
        Me.TabPage13.Controls.Add(Me.GroupBox39)
        Me.TabPage13.Controls.Add(Me.Label124)
        Me.TabPage13.Controls.Add(Me.ComboBox2)
        Me.TabPage13.Location = New System.Drawing.Point(4, 27)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(852, 549)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Çıkış Kontaklarına Görev Atama"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox35.Controls.Add(Me.Label128)
        Me.GroupBox35.Controls.Add(Me.binarycikis5b)
        Me.GroupBox35.Controls.Add(Me.binarycikis5a)
        Me.GroupBox35.Controls.Add(Me.cikis5b)
        Me.GroupBox35.Controls.Add(Me.cikis5a)
        Me.GroupBox35.Controls.Add(Me.Panel16)
        Me.GroupBox35.Controls.Add(Me.Panel17)
        Me.GroupBox35.Controls.Add(Me.Panel18)
        Me.GroupBox35.Controls.Add(Me.CheckBox155)
        Me.GroupBox35.Controls.Add(Me.CheckBox156)
        Me.GroupBox35.Controls.Add(Me.CheckBox157)
        Me.GroupBox35.Controls.Add(Me.CheckBox129)
        Me.GroupBox35.Controls.Add(Me.CheckBox130)
        Me.GroupBox35.Controls.Add(Me.CheckBox131)
        Me.GroupBox35.Controls.Add(Me.CheckBox161)
        Me.GroupBox35.Controls.Add(Me.CheckBox163)
        Me.GroupBox35.Controls.Add(Me.CheckBox164)
        Me.GroupBox35.Controls.Add(Me.CheckBox165)
        Me.GroupBox35.Controls.Add(Me.CheckBox166)
        Me.GroupBox35.Controls.Add(Me.CheckBox167)
        Me.GroupBox35.Controls.Add(Me.CheckBox168)
        Me.GroupBox35.Controls.Add(Me.CheckBox169)
        Me.GroupBox35.Controls.Add(Me.CheckBox170)
        Me.GroupBox35.Controls.Add(Me.CheckBox171)
        Me.GroupBox35.Controls.Add(Me.CheckBox172)
        Me.GroupBox35.Controls.Add(Me.CheckBox173)
        Me.GroupBox35.Controls.Add(Me.CheckBox174)
        Me.GroupBox35.Controls.Add(Me.CheckBox175)
        Me.GroupBox35.Controls.Add(Me.CheckBox176)
        Me.GroupBox35.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox35.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox35.TabIndex = 14
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = " 5. Çıkış Kontağı Görevleri:"
        Me.GroupBox35.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(592, 174)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(67, 18)
        Me.Label128.TabIndex = 117
        Me.Label128.Text = "Label128"
        Me.Label128.Visible = False
        '
        'binarycikis5b
        '
        Me.binarycikis5b.AutoSize = True
        Me.binarycikis5b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis5b.Location = New System.Drawing.Point(592, 127)
        Me.binarycikis5b.Name = "binarycikis5b"
        Me.binarycikis5b.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis5b.TabIndex = 116
        Me.binarycikis5b.Text = "Label21"
        Me.binarycikis5b.Visible = False
        '
        'binarycikis5a
        '
        Me.binarycikis5a.AutoSize = True
        Me.binarycikis5a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis5a.Location = New System.Drawing.Point(589, 100)
        Me.binarycikis5a.Name = "binarycikis5a"
        Me.binarycikis5a.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis5a.TabIndex = 115
        Me.binarycikis5a.Text = "Label22"
        Me.binarycikis5a.Visible = False
        '
        'cikis5b
        '
        Me.cikis5b.AutoSize = True
        Me.cikis5b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis5b.Location = New System.Drawing.Point(589, 63)
        Me.cikis5b.Name = "cikis5b"
        Me.cikis5b.Size = New System.Drawing.Size(54, 18)
        Me.cikis5b.TabIndex = 114
        Me.cikis5b.Text = "cikis5b"
        Me.cikis5b.Visible = False
        '
        'cikis5a
        '
        Me.cikis5a.AutoSize = True
        Me.cikis5a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis5a.Location = New System.Drawing.Point(586, 36)
        Me.cikis5a.Name = "cikis5a"
        Me.cikis5a.Size = New System.Drawing.Size(54, 18)
        Me.cikis5a.TabIndex = 113
        Me.cikis5a.Text = "cikis5a"
        Me.cikis5a.Visible = False
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.CheckBox117)
        Me.Panel16.Controls.Add(Me.CheckBox120)
        Me.Panel16.Controls.Add(Me.CheckBox123)
        Me.Panel16.Controls.Add(Me.Label155)
        Me.Panel16.Controls.Add(Me.Label156)
        Me.Panel16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel16.Location = New System.Drawing.Point(215, 84)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(247, 22)
        Me.Panel16.TabIndex = 112
        Me.Panel16.Visible = False
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox117.TabIndex = 61
        Me.CheckBox117.Text = "R>>>"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox120.TabIndex = 59
        Me.CheckBox120.Text = "T>>>"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox123.TabIndex = 60
        Me.CheckBox123.Text = "S>>>"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(3, 3)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(13, 18)
        Me.Label155.TabIndex = 64
        Me.Label155.Text = "("
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(221, 3)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(13, 18)
        Me.Label156.TabIndex = 67
        Me.Label156.Text = ")"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.CheckBox126)
        Me.Panel17.Controls.Add(Me.CheckBox132)
        Me.Panel17.Controls.Add(Me.CheckBox133)
        Me.Panel17.Controls.Add(Me.Label157)
        Me.Panel17.Controls.Add(Me.Label158)
        Me.Panel17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel17.Location = New System.Drawing.Point(215, 56)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(247, 22)
        Me.Panel17.TabIndex = 111
        Me.Panel17.Visible = False
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox126.TabIndex = 61
        Me.CheckBox126.Text = "R>>"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox132.TabIndex = 59
        Me.CheckBox132.Text = "T>>"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox133.TabIndex = 60
        Me.CheckBox133.Text = "S>>"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(3, 3)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(13, 18)
        Me.Label157.TabIndex = 64
        Me.Label157.Text = "("
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(221, 3)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(13, 18)
        Me.Label158.TabIndex = 67
        Me.Label158.Text = ")"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.CheckBox134)
        Me.Panel18.Controls.Add(Me.CheckBox135)
        Me.Panel18.Controls.Add(Me.CheckBox154)
        Me.Panel18.Controls.Add(Me.Label159)
        Me.Panel18.Controls.Add(Me.Label160)
        Me.Panel18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel18.Location = New System.Drawing.Point(215, 28)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(247, 22)
        Me.Panel18.TabIndex = 110
        Me.Panel18.Visible = False
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox134.TabIndex = 61
        Me.CheckBox134.Text = "R>"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox135.TabIndex = 59
        Me.CheckBox135.Text = "T>"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox154.TabIndex = 60
        Me.CheckBox154.Text = "S>"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(3, 3)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(13, 18)
        Me.Label159.TabIndex = 64
        Me.Label159.Text = "("
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(221, 3)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(13, 18)
        Me.Label160.TabIndex = 67
        Me.Label160.Text = ")"
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox155.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox155.TabIndex = 109
        Me.CheckBox155.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox156.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox156.TabIndex = 108
        Me.CheckBox156.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox157.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox157.TabIndex = 107
        Me.CheckBox157.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox129.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox129.TabIndex = 106
        Me.CheckBox129.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox130.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox130.TabIndex = 105
        Me.CheckBox130.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox131.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox131.TabIndex = 104
        Me.CheckBox131.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox161.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox161.TabIndex = 89
        Me.CheckBox161.Text = "Açma Devresi Arızalı"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox163.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox163.TabIndex = 88
        Me.CheckBox163.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox164.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox164.TabIndex = 87
        Me.CheckBox164.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox165.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox165.TabIndex = 86
        Me.CheckBox165.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox166.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox166.TabIndex = 85
        Me.CheckBox166.Text = "5. Giriş Kontağı"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox167.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox167.TabIndex = 84
        Me.CheckBox167.Text = "4. Giriş Kontağı"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox168.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox168.TabIndex = 83
        Me.CheckBox168.Text = "3. Giriş Kontağı"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox169.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox169.TabIndex = 82
        Me.CheckBox169.Text = "2. Giriş Kontağı"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox170.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox170.TabIndex = 81
        Me.CheckBox170.Text = "1. Giriş Kontağı"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox171.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox171.TabIndex = 80
        Me.CheckBox171.Text = "O.T.K. Etkisiz"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox172.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox172.TabIndex = 79
        Me.CheckBox172.Text = "O.T.K. Etkili"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox173.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox173.TabIndex = 78
        Me.CheckBox173.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'CheckBox174
        '
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox174.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox174.TabIndex = 77
        Me.CheckBox174.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox175.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox175.TabIndex = 76
        Me.CheckBox175.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckBox176
        '
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox176.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox176.TabIndex = 75
        Me.CheckBox176.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox36.Controls.Add(Me.binarycikis4b)
        Me.GroupBox36.Controls.Add(Me.binarycikis4a)
        Me.GroupBox36.Controls.Add(Me.cikis4b)
        Me.GroupBox36.Controls.Add(Me.cikis4a)
        Me.GroupBox36.Controls.Add(Me.Panel19)
        Me.GroupBox36.Controls.Add(Me.Panel20)
        Me.GroupBox36.Controls.Add(Me.Panel21)
        Me.GroupBox36.Controls.Add(Me.CheckBox190)
        Me.GroupBox36.Controls.Add(Me.CheckBox191)
        Me.GroupBox36.Controls.Add(Me.CheckBox192)
        Me.GroupBox36.Controls.Add(Me.CheckBox181)
        Me.GroupBox36.Controls.Add(Me.CheckBox182)
        Me.GroupBox36.Controls.Add(Me.CheckBox183)
        Me.GroupBox36.Controls.Add(Me.CheckBox195)
        Me.GroupBox36.Controls.Add(Me.CheckBox196)
        Me.GroupBox36.Controls.Add(Me.CheckBox197)
        Me.GroupBox36.Controls.Add(Me.CheckBox198)
        Me.GroupBox36.Controls.Add(Me.CheckBox199)
        Me.GroupBox36.Controls.Add(Me.CheckBox200)
        Me.GroupBox36.Controls.Add(Me.CheckBox201)
        Me.GroupBox36.Controls.Add(Me.CheckBox202)
        Me.GroupBox36.Controls.Add(Me.CheckBox203)
        Me.GroupBox36.Controls.Add(Me.CheckBox204)
        Me.GroupBox36.Controls.Add(Me.CheckBox205)
        Me.GroupBox36.Controls.Add(Me.CheckBox206)
        Me.GroupBox36.Controls.Add(Me.CheckBox207)
        Me.GroupBox36.Controls.Add(Me.CheckBox208)
        Me.GroupBox36.Controls.Add(Me.CheckBox209)
        Me.GroupBox36.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox36.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox36.TabIndex = 13
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = " 4. Çıkış Kontağı Görevleri:"
        Me.GroupBox36.Visible = False
        '
        'binarycikis4b
        '
        Me.binarycikis4b.AutoSize = True
        Me.binarycikis4b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis4b.Location = New System.Drawing.Point(566, 156)
        Me.binarycikis4b.Name = "binarycikis4b"
        Me.binarycikis4b.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis4b.TabIndex = 126
        Me.binarycikis4b.Text = "Label21"
        Me.binarycikis4b.Visible = False
        '
        'binarycikis4a
        '
        Me.binarycikis4a.AutoSize = True
        Me.binarycikis4a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.binarycikis4a.Location = New System.Drawing.Point(566, 125)
        Me.binarycikis4a.Name = "binarycikis4a"
        Me.binarycikis4a.Size = New System.Drawing.Size(59, 18)
        Me.binarycikis4a.TabIndex = 125
        Me.binarycikis4a.Text = "Label22"
        Me.binarycikis4a.Visible = False
        '
        'cikis4b
        '
        Me.cikis4b.AutoSize = True
        Me.cikis4b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cikis4b.Location = New System.Drawing.Point(548, 51)
        Me.cikis4b.Name = "cikis4b"
        Me.cikis4b.Size = New System.Drawing.Size(54, 18)
        Me.cikis4b.TabIndex = 124
        Me.cikis4b.Text = "cikis4b"
        Me.cikis4b.Visible = False
        '
        'cikis4a
        '
        Me.cikis4a.AutoSize = True
        Me.cikis4a.Location = New System.Drawing.Point(548, 20)
    End Sub

End Class
