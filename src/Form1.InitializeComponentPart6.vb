Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'CheckBox13
        '
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox13.TabIndex = 60
        Me.CheckBox13.Text = "S>>"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(3, 3)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(13, 18)
        Me.Label132.TabIndex = 64
        Me.Label132.Text = "("
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(221, 3)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(13, 18)
        Me.Label133.TabIndex = 67
        Me.Label133.Text = ")"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.CheckBox14)
        Me.Panel6.Controls.Add(Me.CheckBox15)
        Me.Panel6.Controls.Add(Me.CheckBox16)
        Me.Panel6.Controls.Add(Me.Label135)
        Me.Panel6.Controls.Add(Me.Label136)
        Me.Panel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel6.Location = New System.Drawing.Point(215, 28)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(247, 22)
        Me.Panel6.TabIndex = 107
        Me.Panel6.Visible = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox14.TabIndex = 61
        Me.CheckBox14.Text = "R>"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox15.TabIndex = 59
        Me.CheckBox15.Text = "T>"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox16.TabIndex = 60
        Me.CheckBox16.Text = "S>"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(3, 3)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(13, 18)
        Me.Label135.TabIndex = 64
        Me.Label135.Text = "("
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(221, 3)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(13, 18)
        Me.Label136.TabIndex = 67
        Me.Label136.Text = ")"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox9.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox9.TabIndex = 106
        Me.CheckBox9.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox10.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox10.TabIndex = 105
        Me.CheckBox10.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox11.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox11.TabIndex = 104
        Me.CheckBox11.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox19.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox19.TabIndex = 90
        Me.CheckBox19.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox20.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox20.TabIndex = 89
        Me.CheckBox20.Text = "Açma Devresi Arızalı"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox21.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox21.TabIndex = 88
        Me.CheckBox21.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox23.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox23.TabIndex = 87
        Me.CheckBox23.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox24.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox24.TabIndex = 86
        Me.CheckBox24.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox25.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox25.TabIndex = 85
        Me.CheckBox25.Text = "5. Giriş Kontağı"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox26.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox26.TabIndex = 84
        Me.CheckBox26.Text = "4. Giriş Kontağı"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox27.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox27.TabIndex = 83
        Me.CheckBox27.Text = "3. Giriş Kontağı"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox28.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox28.TabIndex = 82
        Me.CheckBox28.Text = "2. Giriş Kontağı"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox109.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox109.TabIndex = 81
        Me.CheckBox109.Text = "1. Giriş Kontağı"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox110.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox110.TabIndex = 80
        Me.CheckBox110.Text = "O.T.K. Etkisiz"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox111.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox111.TabIndex = 79
        Me.CheckBox111.Text = "O.T.K. Etkili"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox112.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox112.TabIndex = 78
        Me.CheckBox112.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox113.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox113.TabIndex = 77
        Me.CheckBox113.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox114.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox114.TabIndex = 76
        Me.CheckBox114.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox115.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox115.TabIndex = 75
        Me.CheckBox115.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox118.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox118.TabIndex = 72
        Me.CheckBox118.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox119.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox119.TabIndex = 71
        Me.CheckBox119.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox31.Controls.Add(Me.PictureBox4)
        Me.GroupBox31.Controls.Add(Me.binaryl6kb)
        Me.GroupBox31.Controls.Add(Me.binaryl6ka)
        Me.GroupBox31.Controls.Add(Me.l6kb)
        Me.GroupBox31.Controls.Add(Me.l6ka)
        Me.GroupBox31.Controls.Add(Me.Panel7)
        Me.GroupBox31.Controls.Add(Me.Panel8)
        Me.GroupBox31.Controls.Add(Me.Panel9)
        Me.GroupBox31.Controls.Add(Me.CheckBox82)
        Me.GroupBox31.Controls.Add(Me.CheckBox83)
        Me.GroupBox31.Controls.Add(Me.CheckBox84)
        Me.GroupBox31.Controls.Add(Me.CheckBox92)
        Me.GroupBox31.Controls.Add(Me.CheckBox93)
        Me.GroupBox31.Controls.Add(Me.CheckBox94)
        Me.GroupBox31.Controls.Add(Me.CheckBox95)
        Me.GroupBox31.Controls.Add(Me.CheckBox96)
        Me.GroupBox31.Controls.Add(Me.CheckBox97)
        Me.GroupBox31.Controls.Add(Me.CheckBox98)
        Me.GroupBox31.Controls.Add(Me.CheckBox99)
        Me.GroupBox31.Controls.Add(Me.CheckBox100)
        Me.GroupBox31.Controls.Add(Me.CheckBox101)
        Me.GroupBox31.Controls.Add(Me.CheckBox102)
        Me.GroupBox31.Controls.Add(Me.CheckBox103)
        Me.GroupBox31.Controls.Add(Me.CheckBox104)
        Me.GroupBox31.Controls.Add(Me.CheckBox105)
        Me.GroupBox31.Controls.Add(Me.CheckBox106)
        Me.GroupBox31.Controls.Add(Me.CheckBox107)
        Me.GroupBox31.Controls.Add(Me.CheckBox121)
        Me.GroupBox31.Controls.Add(Me.CheckBox122)
        Me.GroupBox31.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox31.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox31.TabIndex = 7
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = " Led 6 Kırmızı Görevleri:"
        Me.GroupBox31.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(545, 23)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(133, 150)
        Me.PictureBox4.TabIndex = 133
        Me.PictureBox4.TabStop = False
        '
        'binaryl6kb
        '
        Me.binaryl6kb.AutoSize = True
        Me.binaryl6kb.Location = New System.Drawing.Point(596, 393)
        Me.binaryl6kb.Name = "binaryl6kb"
        Me.binaryl6kb.Size = New System.Drawing.Size(59, 18)
        Me.binaryl6kb.TabIndex = 121
        Me.binaryl6kb.Text = "Label21"
        Me.binaryl6kb.Visible = False
        '
        'binaryl6ka
        '
        Me.binaryl6ka.AutoSize = True
        Me.binaryl6ka.Location = New System.Drawing.Point(596, 360)
        Me.binaryl6ka.Name = "binaryl6ka"
        Me.binaryl6ka.Size = New System.Drawing.Size(59, 18)
        Me.binaryl6ka.TabIndex = 120
        Me.binaryl6ka.Text = "Label22"
        Me.binaryl6ka.Visible = False
        '
        'l6kb
        '
        Me.l6kb.AutoSize = True
        Me.l6kb.Location = New System.Drawing.Point(596, 304)
        Me.l6kb.Name = "l6kb"
        Me.l6kb.Size = New System.Drawing.Size(35, 18)
        Me.l6kb.TabIndex = 119
        Me.l6kb.Text = "l6kb"
        Me.l6kb.Visible = False
        '
        'l6ka
        '
        Me.l6ka.AutoSize = True
        Me.l6ka.Location = New System.Drawing.Point(596, 271)
        Me.l6ka.Name = "l6ka"
        Me.l6ka.Size = New System.Drawing.Size(35, 18)
        Me.l6ka.TabIndex = 118
        Me.l6ka.Text = "l6ka"
        Me.l6ka.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.CheckBox17)
        Me.Panel7.Controls.Add(Me.CheckBox18)
        Me.Panel7.Controls.Add(Me.CheckBox85)
        Me.Panel7.Controls.Add(Me.Label137)
        Me.Panel7.Controls.Add(Me.Label138)
        Me.Panel7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel7.Location = New System.Drawing.Point(215, 84)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(247, 22)
        Me.Panel7.TabIndex = 109
        Me.Panel7.Visible = False
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox17.TabIndex = 61
        Me.CheckBox17.Text = "R>>>"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox18.TabIndex = 59
        Me.CheckBox18.Text = "T>>>"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox85.TabIndex = 60
        Me.CheckBox85.Text = "S>>>"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(3, 3)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(13, 18)
        Me.Label137.TabIndex = 64
        Me.Label137.Text = "("
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(221, 3)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(13, 18)
        Me.Label138.TabIndex = 67
        Me.Label138.Text = ")"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.CheckBox86)
        Me.Panel8.Controls.Add(Me.CheckBox87)
        Me.Panel8.Controls.Add(Me.CheckBox88)
        Me.Panel8.Controls.Add(Me.Label139)
        Me.Panel8.Controls.Add(Me.Label140)
        Me.Panel8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel8.Location = New System.Drawing.Point(215, 56)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(247, 22)
        Me.Panel8.TabIndex = 108
        Me.Panel8.Visible = False
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox86.TabIndex = 61
        Me.CheckBox86.Text = "R>>"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox87.TabIndex = 59
        Me.CheckBox87.Text = "T>>"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox88.TabIndex = 60
        Me.CheckBox88.Text = "S>>"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(3, 3)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(13, 18)
        Me.Label139.TabIndex = 64
        Me.Label139.Text = "("
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(221, 3)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(13, 18)
        Me.Label140.TabIndex = 67
        Me.Label140.Text = ")"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.CheckBox89)
        Me.Panel9.Controls.Add(Me.CheckBox90)
        Me.Panel9.Controls.Add(Me.CheckBox91)
        Me.Panel9.Controls.Add(Me.Label141)
        Me.Panel9.Controls.Add(Me.Label142)
        Me.Panel9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel9.Location = New System.Drawing.Point(215, 28)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(247, 22)
        Me.Panel9.TabIndex = 107
        Me.Panel9.Visible = False
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox89.TabIndex = 61
        Me.CheckBox89.Text = "R>"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox90.TabIndex = 59
        Me.CheckBox90.Text = "T>"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox91.TabIndex = 60
        Me.CheckBox91.Text = "S>"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(3, 3)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(13, 18)
        Me.Label141.TabIndex = 64
        Me.Label141.Text = "("
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(221, 3)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(13, 18)
        Me.Label142.TabIndex = 67
        Me.Label142.Text = ")"
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox82.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox82.TabIndex = 106
        Me.CheckBox82.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox83.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox83.TabIndex = 105
        Me.CheckBox83.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox84.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox84.TabIndex = 104
        Me.CheckBox84.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox92.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox92.TabIndex = 90
        Me.CheckBox92.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox93.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox93.TabIndex = 89
        Me.CheckBox93.Text = "Açma Devresi Arızalı"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox94.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox94.TabIndex = 88
        Me.CheckBox94.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox95.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox95.TabIndex = 87
        Me.CheckBox95.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox96.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox96.TabIndex = 86
        Me.CheckBox96.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox97.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox97.TabIndex = 85
        Me.CheckBox97.Text = "5. Giriş Kontağı"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox98.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox98.TabIndex = 84
        Me.CheckBox98.Text = "4. Giriş Kontağı"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox99.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox99.TabIndex = 83
        Me.CheckBox99.Text = "3. Giriş Kontağı"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox100.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox100.TabIndex = 82
        Me.CheckBox100.Text = "2. Giriş Kontağı"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox101.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox101.TabIndex = 81
        Me.CheckBox101.Text = "1. Giriş Kontağı"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox102.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox102.TabIndex = 80
        Me.CheckBox102.Text = "O.T.K. Etkisiz"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox103.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox103.TabIndex = 79
        Me.CheckBox103.Text = "O.T.K. Etkili"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox104.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox104.TabIndex = 78
        Me.CheckBox104.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox105.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox105.TabIndex = 77
        Me.CheckBox105.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox106.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox106.TabIndex = 76
        Me.CheckBox106.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox107.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox107.TabIndex = 75
        Me.CheckBox107.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox121.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox121.TabIndex = 72
        Me.CheckBox121.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox122.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox122.TabIndex = 71
        Me.CheckBox122.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox30.Controls.Add(Me.PictureBox5)
        Me.GroupBox30.Controls.Add(Me.binaryl6yb)
        Me.GroupBox30.Controls.Add(Me.binaryl6ya)
        Me.GroupBox30.Controls.Add(Me.l6yb)
        Me.GroupBox30.Controls.Add(Me.l6ya)
        Me.GroupBox30.Controls.Add(Me.Panel10)
        Me.GroupBox30.Controls.Add(Me.Panel11)
        Me.GroupBox30.Controls.Add(Me.Panel12)
        Me.GroupBox30.Controls.Add(Me.CheckBox55)
        Me.GroupBox30.Controls.Add(Me.CheckBox56)
        Me.GroupBox30.Controls.Add(Me.CheckBox57)
        Me.GroupBox30.Controls.Add(Me.CheckBox65)
        Me.GroupBox30.Controls.Add(Me.CheckBox66)
        Me.GroupBox30.Controls.Add(Me.CheckBox67)
        Me.GroupBox30.Controls.Add(Me.CheckBox68)
        Me.GroupBox30.Controls.Add(Me.CheckBox69)
        Me.GroupBox30.Controls.Add(Me.CheckBox70)
        Me.GroupBox30.Controls.Add(Me.CheckBox71)
        Me.GroupBox30.Controls.Add(Me.CheckBox72)
        Me.GroupBox30.Controls.Add(Me.CheckBox73)
        Me.GroupBox30.Controls.Add(Me.CheckBox74)
        Me.GroupBox30.Controls.Add(Me.CheckBox75)
        Me.GroupBox30.Controls.Add(Me.CheckBox76)
        Me.GroupBox30.Controls.Add(Me.CheckBox77)
        Me.GroupBox30.Controls.Add(Me.CheckBox78)
        Me.GroupBox30.Controls.Add(Me.CheckBox79)
        Me.GroupBox30.Controls.Add(Me.CheckBox80)
        Me.GroupBox30.Controls.Add(Me.CheckBox124)
        Me.GroupBox30.Controls.Add(Me.CheckBox125)
        Me.GroupBox30.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox30.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox30.TabIndex = 6
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = " Led 6 Yeşil Görevleri:"
        Me.GroupBox30.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(545, 23)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(133, 150)
        Me.PictureBox5.TabIndex = 133
        Me.PictureBox5.TabStop = False
        '
        'binaryl6yb
        '
        Me.binaryl6yb.AutoSize = True
        Me.binaryl6yb.Location = New System.Drawing.Point(573, 365)
        Me.binaryl6yb.Name = "binaryl6yb"
        Me.binaryl6yb.Size = New System.Drawing.Size(59, 18)
        Me.binaryl6yb.TabIndex = 127
        Me.binaryl6yb.Text = "Label21"
        Me.binaryl6yb.Visible = False
        '
        'binaryl6ya
        '
        Me.binaryl6ya.AutoSize = True
        Me.binaryl6ya.Location = New System.Drawing.Point(573, 332)
        Me.binaryl6ya.Name = "binaryl6ya"
        Me.binaryl6ya.Size = New System.Drawing.Size(59, 18)
        Me.binaryl6ya.TabIndex = 126
        Me.binaryl6ya.Text = "Label22"
        Me.binaryl6ya.Visible = False
        '
        'l6yb
        '
        Me.l6yb.AutoSize = True
        Me.l6yb.Location = New System.Drawing.Point(574, 278)
        Me.l6yb.Name = "l6yb"
        Me.l6yb.Size = New System.Drawing.Size(34, 18)
        Me.l6yb.TabIndex = 125
        Me.l6yb.Text = "l6yb"
        Me.l6yb.Visible = False
        '
        'l6ya
        '
        Me.l6ya.AutoSize = True
        Me.l6ya.Location = New System.Drawing.Point(574, 245)
        Me.l6ya.Name = "l6ya"
        Me.l6ya.Size = New System.Drawing.Size(34, 18)
        Me.l6ya.TabIndex = 124
        Me.l6ya.Text = "l6ya"
        Me.l6ya.Visible = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.CheckBox58)
        Me.Panel10.Controls.Add(Me.CheckBox59)
        Me.Panel10.Controls.Add(Me.CheckBox60)
        Me.Panel10.Controls.Add(Me.Label143)
        Me.Panel10.Controls.Add(Me.Label144)
        Me.Panel10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel10.Location = New System.Drawing.Point(215, 84)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(247, 22)
        Me.Panel10.TabIndex = 109
        Me.Panel10.Visible = False
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox58.TabIndex = 61
        Me.CheckBox58.Text = "R>>>"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox59.TabIndex = 59
        Me.CheckBox59.Text = "T>>>"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox60.TabIndex = 60
        Me.CheckBox60.Text = "S>>>"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(3, 3)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(13, 18)
        Me.Label143.TabIndex = 64
        Me.Label143.Text = "("
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(221, 3)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(13, 18)
        Me.Label144.TabIndex = 67
        Me.Label144.Text = ")"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.CheckBox61)
        Me.Panel11.Controls.Add(Me.CheckBox62)
        Me.Panel11.Controls.Add(Me.CheckBox63)
        Me.Panel11.Controls.Add(Me.Label145)
        Me.Panel11.Controls.Add(Me.Label146)
        Me.Panel11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel11.Location = New System.Drawing.Point(215, 56)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(247, 22)
        Me.Panel11.TabIndex = 108
        Me.Panel11.Visible = False
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox61.TabIndex = 61
        Me.CheckBox61.Text = "R>>"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox62.TabIndex = 59
        Me.CheckBox62.Text = "T>>"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox63.TabIndex = 60
        Me.CheckBox63.Text = "S>>"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(3, 3)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(13, 18)
        Me.Label145.TabIndex = 64
        Me.Label145.Text = "("
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(221, 3)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(13, 18)
        Me.Label146.TabIndex = 67
        Me.Label146.Text = ")"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.CheckBox64)
        Me.Panel12.Controls.Add(Me.CheckBox81)
        Me.Panel12.Controls.Add(Me.CheckBox108)
        Me.Panel12.Controls.Add(Me.Label147)
        Me.Panel12.Controls.Add(Me.Label148)
        Me.Panel12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel12.Location = New System.Drawing.Point(215, 28)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(247, 22)
        Me.Panel12.TabIndex = 107
        Me.Panel12.Visible = False
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox64.TabIndex = 61
        Me.CheckBox64.Text = "R>"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox81.TabIndex = 59
        Me.CheckBox81.Text = "T>"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox108.TabIndex = 60
        Me.CheckBox108.Text = "S>"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(3, 3)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(13, 18)
        Me.Label147.TabIndex = 64
        Me.Label147.Text = "("
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(221, 3)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(13, 18)
        Me.Label148.TabIndex = 67
        Me.Label148.Text = ")"
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox55.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox55.TabIndex = 106
        Me.CheckBox55.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox56.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox56.TabIndex = 105
        Me.CheckBox56.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox57.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox57.TabIndex = 104
        Me.CheckBox57.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox65.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox65.TabIndex = 90
        Me.CheckBox65.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox66.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox66.TabIndex = 89
        Me.CheckBox66.Text = "Açma Devresi Arızalı"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox67.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox67.TabIndex = 88
        Me.CheckBox67.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox68.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox68.TabIndex = 87
        Me.CheckBox68.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox69.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox69.TabIndex = 86
        Me.CheckBox69.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox70.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox70.TabIndex = 85
        Me.CheckBox70.Text = "5. Giriş Kontağı"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox71.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox71.TabIndex = 84
        Me.CheckBox71.Text = "4. Giriş Kontağı"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox72.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox72.TabIndex = 83
        Me.CheckBox72.Text = "3. Giriş Kontağı"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox73.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox73.TabIndex = 82
        Me.CheckBox73.Text = "2. Giriş Kontağı"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox74.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox74.TabIndex = 81
        Me.CheckBox74.Text = "1. Giriş Kontağı"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox75.Location = New System.Drawing.Point(12, 411)
    End Sub

End Class
