Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'GroupBox25
        '
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(289, 82)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(50, 18)
        Me.Label108.TabIndex = 39
        Me.Label108.Text = "saniye"
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.DecimalPlaces = 2
        Me.NumericUpDown51.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown51.Location = New System.Drawing.Point(208, 80)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {200, 0, 0, 131072})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown51.TabIndex = 38
        Me.NumericUpDown51.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Location = New System.Drawing.Point(208, 49)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown52.TabIndex = 13
        Me.NumericUpDown52.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton37.Location = New System.Drawing.Point(268, 18)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton37.TabIndex = 6
        Me.RadioButton37.Text = "Etkisiz"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Checked = True
        Me.RadioButton38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton38.Location = New System.Drawing.Point(208, 18)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton38.TabIndex = 5
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "Etkili"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(30, 20)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(46, 18)
        Me.Label109.TabIndex = 4
        Me.Label109.Text = "Ip>>>"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(30, 82)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(137, 18)
        Me.Label110.TabIndex = 1
        Me.Label110.Text = "Ip>>> Sabit Zaman:"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(30, 51)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(106, 18)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "Ip>>> Yüzdesi:"
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox26.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox26.Controls.Add(Me.Label112)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox26.Controls.Add(Me.ListBox16)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox26.Controls.Add(Me.RadioButton39)
        Me.GroupBox26.Controls.Add(Me.RadioButton40)
        Me.GroupBox26.Controls.Add(Me.Label113)
        Me.GroupBox26.Controls.Add(Me.Label114)
        Me.GroupBox26.Controls.Add(Me.Label115)
        Me.GroupBox26.Controls.Add(Me.Label116)
        Me.GroupBox26.Controls.Add(Me.Label117)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 237)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox26.TabIndex = 1
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Faz Aşırı Akım (Ip>>)"
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.DecimalPlaces = 2
        Me.NumericUpDown53.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown53.Location = New System.Drawing.Point(208, 138)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown53.TabIndex = 40
        Me.NumericUpDown53.Value = New Decimal(New Integer() {15, 0, 0, 131072})
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(289, 140)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(50, 18)
        Me.Label112.TabIndex = 39
        Me.Label112.Text = "saniye"
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.DecimalPlaces = 2
        Me.NumericUpDown54.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown54.Location = New System.Drawing.Point(208, 108)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown54.TabIndex = 37
        Me.NumericUpDown54.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox16
        '
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.ItemHeight = 18
        Me.ListBox16.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox16.Location = New System.Drawing.Point(208, 78)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(166, 22)
        Me.ListBox16.TabIndex = 36
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Location = New System.Drawing.Point(208, 49)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown55.TabIndex = 13
        Me.NumericUpDown55.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton39.Location = New System.Drawing.Point(268, 18)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton39.TabIndex = 6
        Me.RadioButton39.Text = "Etkisiz"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Checked = True
        Me.RadioButton40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton40.Location = New System.Drawing.Point(208, 18)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton40.TabIndex = 5
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "Etkili"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(30, 20)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(37, 18)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "Ip>>"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(30, 82)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(82, 18)
        Me.Label114.TabIndex = 3
        Me.Label114.Text = "Ip>> Eğrisi:"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(30, 110)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(180, 18)
        Me.Label115.TabIndex = 2
        Me.Label115.Text = "Ip>> Ters Zaman Çarpanı:"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(30, 140)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(128, 18)
        Me.Label116.TabIndex = 1
        Me.Label116.Text = "Ip>> Sabit Zaman:"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(30, 51)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(97, 18)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "Ip>> Yüzdesi:"
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox27.Controls.Add(Me.Label118)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox27.Controls.Add(Me.ListBox17)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox27.Controls.Add(Me.RadioButton41)
        Me.GroupBox27.Controls.Add(Me.RadioButton42)
        Me.GroupBox27.Controls.Add(Me.Label119)
        Me.GroupBox27.Controls.Add(Me.Label120)
        Me.GroupBox27.Controls.Add(Me.Label121)
        Me.GroupBox27.Controls.Add(Me.Label122)
        Me.GroupBox27.Controls.Add(Me.Label123)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 61)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox27.TabIndex = 0
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Faz Pick Up Akımı (Ip>)"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(289, 140)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(50, 18)
        Me.Label118.TabIndex = 39
        Me.Label118.Text = "saniye"
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.DecimalPlaces = 2
        Me.NumericUpDown56.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown56.Location = New System.Drawing.Point(208, 138)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown56.TabIndex = 38
        Me.NumericUpDown56.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.DecimalPlaces = 2
        Me.NumericUpDown57.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown57.Location = New System.Drawing.Point(208, 108)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown57.TabIndex = 37
        Me.NumericUpDown57.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox17
        '
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.ItemHeight = 18
        Me.ListBox17.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox17.Location = New System.Drawing.Point(208, 78)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(166, 22)
        Me.ListBox17.TabIndex = 36
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Location = New System.Drawing.Point(208, 49)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown58.TabIndex = 13
        Me.NumericUpDown58.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton41.Location = New System.Drawing.Point(268, 18)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton41.TabIndex = 6
        Me.RadioButton41.Text = "Etkisiz"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Checked = True
        Me.RadioButton42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton42.Location = New System.Drawing.Point(208, 18)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton42.TabIndex = 5
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "Etkili"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(30, 20)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(28, 18)
        Me.Label119.TabIndex = 4
        Me.Label119.Text = "Ip>"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(30, 82)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(73, 18)
        Me.Label120.TabIndex = 3
        Me.Label120.Text = "Ip> Eğrisi:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(30, 110)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(171, 18)
        Me.Label121.TabIndex = 2
        Me.Label121.Text = "Ip> Ters Zaman Çarpanı:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(30, 140)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(119, 18)
        Me.Label122.TabIndex = 1
        Me.Label122.Text = "Ip> Sabit Zaman:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(30, 51)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(88, 18)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "Ip> Yüzdesi:"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TabControl5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(866, 584)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Kontak ve Ledlere Görev Atama"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.CausesValidation = False
        Me.TabControl5.Controls.Add(Me.TabPage12)
        Me.TabControl5.Controls.Add(Me.TabPage13)
        Me.TabControl5.Controls.Add(Me.TabPage14)
        Me.TabControl5.Location = New System.Drawing.Point(3, 3)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(860, 580)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Transparent
        Me.TabPage12.Controls.Add(Me.GroupBox33)
        Me.TabPage12.Controls.Add(Me.GroupBox32)
        Me.TabPage12.Controls.Add(Me.GroupBox31)
        Me.TabPage12.Controls.Add(Me.GroupBox30)
        Me.TabPage12.Controls.Add(Me.GroupBox29)
        Me.TabPage12.Controls.Add(Me.Label126)
        Me.TabPage12.Controls.Add(Me.ComboBox1)
        Me.TabPage12.Location = New System.Drawing.Point(4, 27)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(852, 549)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Ledlere Görev Atama"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox33.Controls.Add(Me.PictureBox7)
        Me.GroupBox33.Controls.Add(Me.binaryl7kb)
        Me.GroupBox33.Controls.Add(Me.binaryl7ka)
        Me.GroupBox33.Controls.Add(Me.l7ka)
        Me.GroupBox33.Controls.Add(Me.l7kb)
        Me.GroupBox33.Controls.Add(Me.Panel4)
        Me.GroupBox33.Controls.Add(Me.Panel3)
        Me.GroupBox33.Controls.Add(Me.Panel1)
        Me.GroupBox33.Controls.Add(Me.CheckBox151)
        Me.GroupBox33.Controls.Add(Me.CheckBox152)
        Me.GroupBox33.Controls.Add(Me.CheckBox153)
        Me.GroupBox33.Controls.Add(Me.CheckBox1)
        Me.GroupBox33.Controls.Add(Me.CheckBox136)
        Me.GroupBox33.Controls.Add(Me.CheckBox137)
        Me.GroupBox33.Controls.Add(Me.CheckBox138)
        Me.GroupBox33.Controls.Add(Me.CheckBox139)
        Me.GroupBox33.Controls.Add(Me.CheckBox140)
        Me.GroupBox33.Controls.Add(Me.CheckBox141)
        Me.GroupBox33.Controls.Add(Me.CheckBox142)
        Me.GroupBox33.Controls.Add(Me.CheckBox143)
        Me.GroupBox33.Controls.Add(Me.CheckBox144)
        Me.GroupBox33.Controls.Add(Me.CheckBox145)
        Me.GroupBox33.Controls.Add(Me.CheckBox146)
        Me.GroupBox33.Controls.Add(Me.CheckBox147)
        Me.GroupBox33.Controls.Add(Me.CheckBox148)
        Me.GroupBox33.Controls.Add(Me.CheckBox149)
        Me.GroupBox33.Controls.Add(Me.CheckBox150)
        Me.GroupBox33.Controls.Add(Me.CheckBox160)
        Me.GroupBox33.Controls.Add(Me.CheckBox162)
        Me.GroupBox33.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox33.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox33.TabIndex = 9
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = " Led 7 Kırmızı Görevleri:"
        Me.GroupBox33.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(545, 23)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(133, 150)
        Me.PictureBox7.TabIndex = 135
        Me.PictureBox7.TabStop = False
        '
        'binaryl7kb
        '
        Me.binaryl7kb.AutoSize = True
        Me.binaryl7kb.Location = New System.Drawing.Point(631, 458)
        Me.binaryl7kb.Name = "binaryl7kb"
        Me.binaryl7kb.Size = New System.Drawing.Size(74, 18)
        Me.binaryl7kb.TabIndex = 113
        Me.binaryl7kb.Text = "binaryl7kb"
        Me.binaryl7kb.Visible = False
        '
        'binaryl7ka
        '
        Me.binaryl7ka.AutoSize = True
        Me.binaryl7ka.Location = New System.Drawing.Point(631, 438)
        Me.binaryl7ka.Name = "binaryl7ka"
        Me.binaryl7ka.Size = New System.Drawing.Size(74, 18)
        Me.binaryl7ka.TabIndex = 77
        Me.binaryl7ka.Text = "binaryl7ka"
        Me.binaryl7ka.Visible = False
        '
        'l7ka
        '
        Me.l7ka.AutoSize = True
        Me.l7ka.Location = New System.Drawing.Point(631, 376)
        Me.l7ka.Name = "l7ka"
        Me.l7ka.Size = New System.Drawing.Size(35, 18)
        Me.l7ka.TabIndex = 76
        Me.l7ka.Text = "l7ka"
        Me.l7ka.Visible = False
        '
        'l7kb
        '
        Me.l7kb.AutoSize = True
        Me.l7kb.Location = New System.Drawing.Point(631, 401)
        Me.l7kb.Name = "l7kb"
        Me.l7kb.Size = New System.Drawing.Size(35, 18)
        Me.l7kb.TabIndex = 75
        Me.l7kb.Text = "l7kb"
        Me.l7kb.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label191)
        Me.Panel4.Controls.Add(Me.CheckBox308)
        Me.Panel4.Controls.Add(Me.CheckBox307)
        Me.Panel4.Controls.Add(Me.CheckBox309)
        Me.Panel4.Controls.Add(Me.Label192)
        Me.Panel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel4.Location = New System.Drawing.Point(215, 84)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(247, 22)
        Me.Panel4.TabIndex = 74
        Me.Panel4.Visible = False
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(3, 3)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(13, 18)
        Me.Label191.TabIndex = 64
        Me.Label191.Text = "("
        '
        'CheckBox308
        '
        Me.CheckBox308.AutoSize = True
        Me.CheckBox308.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox308.Name = "CheckBox308"
        Me.CheckBox308.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox308.TabIndex = 59
        Me.CheckBox308.Text = "T>>>"
        Me.CheckBox308.UseVisualStyleBackColor = True
        '
        'CheckBox307
        '
        Me.CheckBox307.AutoSize = True
        Me.CheckBox307.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox307.Name = "CheckBox307"
        Me.CheckBox307.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox307.TabIndex = 61
        Me.CheckBox307.Text = "R>>>"
        Me.CheckBox307.UseVisualStyleBackColor = True
        '
        'CheckBox309
        '
        Me.CheckBox309.AutoSize = True
        Me.CheckBox309.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox309.Name = "CheckBox309"
        Me.CheckBox309.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox309.TabIndex = 60
        Me.CheckBox309.Text = "S>>>"
        Me.CheckBox309.UseVisualStyleBackColor = True
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(221, 4)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(13, 18)
        Me.Label192.TabIndex = 67
        Me.Label192.Text = ")"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CheckBox304)
        Me.Panel3.Controls.Add(Me.CheckBox305)
        Me.Panel3.Controls.Add(Me.Label189)
        Me.Panel3.Controls.Add(Me.Label190)
        Me.Panel3.Controls.Add(Me.CheckBox306)
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(215, 56)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(247, 22)
        Me.Panel3.TabIndex = 73
        Me.Panel3.Visible = False
        '
        'CheckBox304
        '
        Me.CheckBox304.AutoSize = True
        Me.CheckBox304.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox304.Name = "CheckBox304"
        Me.CheckBox304.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox304.TabIndex = 61
        Me.CheckBox304.Text = "R>>"
        Me.CheckBox304.UseVisualStyleBackColor = True
        '
        'CheckBox305
        '
        Me.CheckBox305.AutoSize = True
        Me.CheckBox305.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox305.Name = "CheckBox305"
        Me.CheckBox305.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox305.TabIndex = 59
        Me.CheckBox305.Text = "T>>"
        Me.CheckBox305.UseVisualStyleBackColor = True
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(3, 3)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(13, 18)
        Me.Label189.TabIndex = 64
        Me.Label189.Text = "("
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(221, 3)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(13, 18)
        Me.Label190.TabIndex = 67
        Me.Label190.Text = ")"
        '
        'CheckBox306
        '
        Me.CheckBox306.AutoSize = True
        Me.CheckBox306.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox306.Name = "CheckBox306"
        Me.CheckBox306.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox306.TabIndex = 60
        Me.CheckBox306.Text = "S>>"
        Me.CheckBox306.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label134)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(215, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(247, 22)
        Me.Panel1.TabIndex = 71
        Me.Panel1.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(47, 22)
        Me.CheckBox6.TabIndex = 61
        Me.CheckBox6.Text = "R>"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(45, 22)
        Me.CheckBox8.TabIndex = 59
        Me.CheckBox8.Text = "T>"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(3, 3)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(13, 18)
        Me.Label131.TabIndex = 64
        Me.Label131.Text = "("
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(221, 3)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(13, 18)
        Me.Label134.TabIndex = 67
        Me.Label134.Text = ")"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(46, 22)
        Me.CheckBox7.TabIndex = 60
        Me.CheckBox7.Text = "S>"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox151.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(219, 22)
        Me.CheckBox151.TabIndex = 70
        Me.CheckBox151.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox152.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(186, 22)
        Me.CheckBox152.TabIndex = 69
        Me.CheckBox152.Text = "Toprak Aşırı Akım (Ie>>)"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox153.Location = New System.Drawing.Point(12, 136)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(204, 22)
        Me.CheckBox153.TabIndex = 68
        Me.CheckBox153.Text = "Toprak Pick Up Akımı (Ie>)"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(197, 22)
        Me.CheckBox1.TabIndex = 54
        Me.CheckBox1.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox136.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox136.TabIndex = 53
        Me.CheckBox136.Text = "Açma Devresi Arızalı"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox137.Location = New System.Drawing.Point(12, 299)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox137.TabIndex = 52
        Me.CheckBox137.Text = "Açma Devresi Sağlıklı"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox138.Location = New System.Drawing.Point(12, 271)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(374, 22)
        Me.CheckBox138.TabIndex = 51
        Me.CheckBox138.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Açık)"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox139.Location = New System.Drawing.Point(12, 243)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(386, 22)
        Me.CheckBox139.TabIndex = 50
        Me.CheckBox139.Text = "Açma Devresi Denetimi Girişi (Kesici Normalde Kapalı)"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox140.Location = New System.Drawing.Point(370, 439)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox140.TabIndex = 49
        Me.CheckBox140.Text = "5. Giriş Kontağı"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox141.Location = New System.Drawing.Point(370, 411)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox141.TabIndex = 48
        Me.CheckBox141.Text = "4. Giriş Kontağı"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox142.Location = New System.Drawing.Point(370, 383)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox142.TabIndex = 47
        Me.CheckBox142.Text = "3. Giriş Kontağı"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox143.Location = New System.Drawing.Point(370, 355)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox143.TabIndex = 46
        Me.CheckBox143.Text = "2. Giriş Kontağı"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox144.Location = New System.Drawing.Point(370, 327)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(128, 22)
        Me.CheckBox144.TabIndex = 45
        Me.CheckBox144.Text = "1. Giriş Kontağı"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox145.Location = New System.Drawing.Point(12, 411)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox145.TabIndex = 44
        Me.CheckBox145.Text = "O.T.K. Etkisiz"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox146.Location = New System.Drawing.Point(12, 383)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(105, 22)
        Me.CheckBox146.TabIndex = 43
        Me.CheckBox146.Text = "O.T.K. Etkili"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox147.Location = New System.Drawing.Point(12, 439)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(304, 22)
        Me.CheckBox147.TabIndex = 42
        Me.CheckBox147.Text = "Elle Reset (Seçili Değilse Otomatik Reset)"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox148.Location = New System.Drawing.Point(306, 192)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(210, 22)
        Me.CheckBox148.TabIndex = 41
        Me.CheckBox148.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox149.Location = New System.Drawing.Point(306, 164)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(177, 22)
        Me.CheckBox149.TabIndex = 40
        Me.CheckBox149.Text = "Artık Aşırı Akım (3Io>>)"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox150.Location = New System.Drawing.Point(306, 136)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(195, 22)
        Me.CheckBox150.TabIndex = 39
        Me.CheckBox150.Text = "Artık Pick Up Akımı (3Io>)"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox160.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(164, 22)
        Me.CheckBox160.TabIndex = 29
        Me.CheckBox160.Text = "Faz Aşırı Akım (Ip>>)"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox162.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(182, 22)
        Me.CheckBox162.TabIndex = 27
        Me.CheckBox162.Text = "Faz Pick Up Akımı (Ip>)"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox32.Controls.Add(Me.PictureBox6)
        Me.GroupBox32.Controls.Add(Me.binaryl7yb)
        Me.GroupBox32.Controls.Add(Me.binaryl7ya)
        Me.GroupBox32.Controls.Add(Me.l7yb)
        Me.GroupBox32.Controls.Add(Me.l7ya)
        Me.GroupBox32.Controls.Add(Me.Panel2)
        Me.GroupBox32.Controls.Add(Me.Panel5)
        Me.GroupBox32.Controls.Add(Me.Panel6)
        Me.GroupBox32.Controls.Add(Me.CheckBox9)
        Me.GroupBox32.Controls.Add(Me.CheckBox10)
        Me.GroupBox32.Controls.Add(Me.CheckBox11)
        Me.GroupBox32.Controls.Add(Me.CheckBox19)
        Me.GroupBox32.Controls.Add(Me.CheckBox20)
        Me.GroupBox32.Controls.Add(Me.CheckBox21)
        Me.GroupBox32.Controls.Add(Me.CheckBox23)
        Me.GroupBox32.Controls.Add(Me.CheckBox24)
        Me.GroupBox32.Controls.Add(Me.CheckBox25)
        Me.GroupBox32.Controls.Add(Me.CheckBox26)
        Me.GroupBox32.Controls.Add(Me.CheckBox27)
        Me.GroupBox32.Controls.Add(Me.CheckBox28)
        Me.GroupBox32.Controls.Add(Me.CheckBox109)
        Me.GroupBox32.Controls.Add(Me.CheckBox110)
        Me.GroupBox32.Controls.Add(Me.CheckBox111)
        Me.GroupBox32.Controls.Add(Me.CheckBox112)
        Me.GroupBox32.Controls.Add(Me.CheckBox113)
        Me.GroupBox32.Controls.Add(Me.CheckBox114)
        Me.GroupBox32.Controls.Add(Me.CheckBox115)
        Me.GroupBox32.Controls.Add(Me.CheckBox118)
        Me.GroupBox32.Controls.Add(Me.CheckBox119)
        Me.GroupBox32.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox32.Location = New System.Drawing.Point(130, 69)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(705, 478)
        Me.GroupBox32.TabIndex = 8
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = " Led 7 Yeşil Görevleri:"
        Me.GroupBox32.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(545, 23)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(133, 150)
        Me.PictureBox6.TabIndex = 134
        Me.PictureBox6.TabStop = False
        '
        'binaryl7yb
        '
        Me.binaryl7yb.AutoSize = True
        Me.binaryl7yb.Location = New System.Drawing.Point(587, 372)
        Me.binaryl7yb.Name = "binaryl7yb"
        Me.binaryl7yb.Size = New System.Drawing.Size(59, 18)
        Me.binaryl7yb.TabIndex = 113
        Me.binaryl7yb.Text = "Label21"
        Me.binaryl7yb.Visible = False
        '
        'binaryl7ya
        '
        Me.binaryl7ya.AutoSize = True
        Me.binaryl7ya.Location = New System.Drawing.Point(587, 338)
        Me.binaryl7ya.Name = "binaryl7ya"
        Me.binaryl7ya.Size = New System.Drawing.Size(59, 18)
        Me.binaryl7ya.TabIndex = 112
        Me.binaryl7ya.Text = "Label22"
        Me.binaryl7ya.Visible = False
        '
        'l7yb
        '
        Me.l7yb.AutoSize = True
        Me.l7yb.Location = New System.Drawing.Point(586, 286)
        Me.l7yb.Name = "l7yb"
        Me.l7yb.Size = New System.Drawing.Size(34, 18)
        Me.l7yb.TabIndex = 111
        Me.l7yb.Text = "l7yb"
        Me.l7yb.Visible = False
        '
        'l7ya
        '
        Me.l7ya.AutoSize = True
        Me.l7ya.Location = New System.Drawing.Point(586, 252)
        Me.l7ya.Name = "l7ya"
        Me.l7ya.Size = New System.Drawing.Size(34, 18)
        Me.l7ya.TabIndex = 110
        Me.l7ya.Text = "l7ya"
        Me.l7ya.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.CheckBox4)
        Me.Panel2.Controls.Add(Me.Label129)
        Me.Panel2.Controls.Add(Me.Label130)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(215, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(247, 22)
        Me.Panel2.TabIndex = 109
        Me.Panel2.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox2.TabIndex = 61
        Me.CheckBox2.Text = "R>>>"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(63, 22)
        Me.CheckBox3.TabIndex = 59
        Me.CheckBox3.Text = "T>>>"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(91, 3)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(64, 22)
        Me.CheckBox4.TabIndex = 60
        Me.CheckBox4.Text = "S>>>"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(3, 3)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(13, 18)
        Me.Label129.TabIndex = 64
        Me.Label129.Text = "("
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(221, 3)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(13, 18)
        Me.Label130.TabIndex = 67
        Me.Label130.Text = ")"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.CheckBox5)
        Me.Panel5.Controls.Add(Me.CheckBox12)
        Me.Panel5.Controls.Add(Me.CheckBox13)
        Me.Panel5.Controls.Add(Me.Label132)
        Me.Panel5.Controls.Add(Me.Label133)
        Me.Panel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel5.Location = New System.Drawing.Point(215, 56)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(247, 22)
        Me.Panel5.TabIndex = 108
        Me.Panel5.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(22, 3)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(56, 22)
        Me.CheckBox5.TabIndex = 61
        Me.CheckBox5.Text = "R>>"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(160, 3)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(54, 22)
        Me.CheckBox12.TabIndex = 59
        Me.CheckBox12.Text = "T>>"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(91, 3)
    End Sub

End Class
