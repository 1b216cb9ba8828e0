Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GroupBox12.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox12.Controls.Add(Me.RadioButton15)
        Me.GroupBox12.Controls.Add(Me.RadioButton16)
        Me.GroupBox12.Controls.Add(Me.Label49)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.Label52)
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 187)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Toprak Aşırı Akım (Ie>>)"
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.DecimalPlaces = 2
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown24.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown24.TabIndex = 40
        Me.NumericUpDown24.Value = New Decimal(New Integer() {25, 0, 0, 131072})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(297, 140)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 18)
        Me.Label48.TabIndex = 39
        Me.Label48.Text = "saniye"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.DecimalPlaces = 2
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown22.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown22.TabIndex = 37
        Me.NumericUpDown22.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.ItemHeight = 18
        Me.ListBox8.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox8.Location = New System.Drawing.Point(216, 78)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(166, 22)
        Me.ListBox8.TabIndex = 36
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown23.TabIndex = 13
        Me.NumericUpDown23.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton15.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton15.TabIndex = 6
        Me.RadioButton15.Text = "Etkisiz"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Checked = True
        Me.RadioButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton16.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton16.TabIndex = 5
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "Etkili"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(30, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(37, 18)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "Ie>>"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(30, 82)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(82, 18)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Ie>> Eğrisi:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(30, 110)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(180, 18)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Ie>> Ters Zaman Çarpanı:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(30, 140)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(128, 18)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "Ie>> Sabit Zaman:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(30, 51)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(97, 18)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Ie>> Yüzdesi:"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox11.Controls.Add(Me.Label41)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox11.Controls.Add(Me.RadioButton13)
        Me.GroupBox11.Controls.Add(Me.RadioButton14)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.Label46)
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 363)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(386, 115)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(297, 82)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 18)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "saniye"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 2
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown18.Location = New System.Drawing.Point(216, 80)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {200, 0, 0, 131072})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown18.TabIndex = 38
        Me.NumericUpDown18.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown20.TabIndex = 13
        Me.NumericUpDown20.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton13.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton13.TabIndex = 6
        Me.RadioButton13.Text = "Etkisiz"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Checked = True
        Me.RadioButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton14.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton14.TabIndex = 5
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Etkili"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(30, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 18)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "Ie>>>"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(30, 82)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(137, 18)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Ie>>> Sabit Zaman:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(30, 51)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(106, 18)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Ie>>> Yüzdesi:"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox14)
        Me.TabPage9.Controls.Add(Me.GroupBox15)
        Me.TabPage9.Controls.Add(Me.GroupBox16)
        Me.TabPage9.Location = New System.Drawing.Point(4, 27)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(393, 480)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "3Io Seçimli Koruma"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox14.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox14.Controls.Add(Me.ListBox10)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox14.Controls.Add(Me.RadioButton19)
        Me.GroupBox14.Controls.Add(Me.RadioButton20)
        Me.GroupBox14.Controls.Add(Me.Label61)
        Me.GroupBox14.Controls.Add(Me.Label62)
        Me.GroupBox14.Controls.Add(Me.Label63)
        Me.GroupBox14.Controls.Add(Me.Label64)
        Me.GroupBox14.Controls.Add(Me.Label65)
        Me.GroupBox14.Location = New System.Drawing.Point(3, 11)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox14.TabIndex = 8
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Artık Pick Up Akımı (3Io>)"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.DecimalPlaces = 2
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown27.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown27.TabIndex = 40
        Me.NumericUpDown27.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(297, 140)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(50, 18)
        Me.Label60.TabIndex = 39
        Me.Label60.Text = "saniye"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.DecimalPlaces = 2
        Me.NumericUpDown28.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown28.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown28.TabIndex = 37
        Me.NumericUpDown28.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox10
        '
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.ItemHeight = 18
        Me.ListBox10.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox10.Location = New System.Drawing.Point(216, 78)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(166, 22)
        Me.ListBox10.TabIndex = 36
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown29.TabIndex = 13
        Me.NumericUpDown29.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Checked = True
        Me.RadioButton19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton19.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton19.TabIndex = 6
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "Etkisiz"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton20.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton20.TabIndex = 5
        Me.RadioButton20.Text = "Etkili"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(30, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(37, 18)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "3Io>"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(30, 82)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(82, 18)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "3Io> Eğrisi:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(30, 110)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(180, 18)
        Me.Label63.TabIndex = 2
        Me.Label63.Text = "3Io> Ters Zaman Çarpanı:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(30, 140)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(128, 18)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "3Io> Sabit Zaman:"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(30, 51)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(97, 18)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "3Io> Yüzdesi:"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox15.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox15.Controls.Add(Me.Label66)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox15.Controls.Add(Me.ListBox11)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox15.Controls.Add(Me.RadioButton21)
        Me.GroupBox15.Controls.Add(Me.RadioButton22)
        Me.GroupBox15.Controls.Add(Me.Label67)
        Me.GroupBox15.Controls.Add(Me.Label68)
        Me.GroupBox15.Controls.Add(Me.Label69)
        Me.GroupBox15.Controls.Add(Me.Label70)
        Me.GroupBox15.Controls.Add(Me.Label71)
        Me.GroupBox15.Location = New System.Drawing.Point(3, 187)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox15.TabIndex = 7
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Artık Aşırı Akım (3Io>>)"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.DecimalPlaces = 2
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown30.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown30.TabIndex = 40
        Me.NumericUpDown30.Value = New Decimal(New Integer() {25, 0, 0, 131072})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(297, 140)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(50, 18)
        Me.Label66.TabIndex = 39
        Me.Label66.Text = "saniye"
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.DecimalPlaces = 2
        Me.NumericUpDown31.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown31.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown31.TabIndex = 37
        Me.NumericUpDown31.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox11
        '
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.ItemHeight = 18
        Me.ListBox11.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox11.Location = New System.Drawing.Point(216, 78)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(166, 22)
        Me.ListBox11.TabIndex = 36
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown32.TabIndex = 13
        Me.NumericUpDown32.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton21.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton21.TabIndex = 6
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Etkisiz"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton22.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton22.TabIndex = 5
        Me.RadioButton22.Text = "Etkili"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(30, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(46, 18)
        Me.Label67.TabIndex = 4
        Me.Label67.Text = "3Io>>"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(30, 82)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(91, 18)
        Me.Label68.TabIndex = 3
        Me.Label68.Text = "3Io>> Eğrisi:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(30, 110)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(189, 18)
        Me.Label69.TabIndex = 2
        Me.Label69.Text = "3Io>> Ters Zaman Çarpanı:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(30, 140)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(137, 18)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "3Io>> Sabit Zaman:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(30, 51)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(106, 18)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "3Io>> Yüzdesi:"
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox16.Controls.Add(Me.Label72)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox16.Controls.Add(Me.RadioButton23)
        Me.GroupBox16.Controls.Add(Me.RadioButton24)
        Me.GroupBox16.Controls.Add(Me.Label73)
        Me.GroupBox16.Controls.Add(Me.Label74)
        Me.GroupBox16.Controls.Add(Me.Label75)
        Me.GroupBox16.Location = New System.Drawing.Point(3, 363)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(386, 115)
        Me.GroupBox16.TabIndex = 6
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(297, 82)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(50, 18)
        Me.Label72.TabIndex = 39
        Me.Label72.Text = "saniye"
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.DecimalPlaces = 2
        Me.NumericUpDown33.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown33.Location = New System.Drawing.Point(216, 80)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {200, 0, 0, 131072})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown33.TabIndex = 38
        Me.NumericUpDown33.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown34.TabIndex = 13
        Me.NumericUpDown34.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Checked = True
        Me.RadioButton23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton23.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton23.TabIndex = 6
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "Etkisiz"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton24.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton24.TabIndex = 5
        Me.RadioButton24.Text = "Etkili"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(30, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(55, 18)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "3Io>>>"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(30, 82)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(146, 18)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "3Io>>> Sabit Zaman:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(30, 51)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(115, 18)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "3Io>>> Yüzdesi:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox6.Location = New System.Drawing.Point(19, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(402, 537)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Faz Akımı Koruma Ayarları:"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox9.Controls.Add(Me.RadioButton11)
        Me.GroupBox9.Controls.Add(Me.RadioButton12)
        Me.GroupBox9.Controls.Add(Me.Label39)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(386, 115)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Faz Ani Aşırı Akım (Ip>>>)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(289, 82)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 18)
        Me.Label38.TabIndex = 39
        Me.Label38.Text = "saniye"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 2
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown17.Location = New System.Drawing.Point(208, 80)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {200, 0, 0, 131072})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown17.TabIndex = 38
        Me.NumericUpDown17.Tag = ""
        Me.NumericUpDown17.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(208, 49)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown19.TabIndex = 13
        Me.NumericUpDown19.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton11.Location = New System.Drawing.Point(268, 18)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton11.TabIndex = 6
        Me.RadioButton11.Text = "Etkisiz"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Checked = True
        Me.RadioButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton12.Location = New System.Drawing.Point(208, 18)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton12.TabIndex = 5
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Etkili"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(30, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 18)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Ip>>>"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(30, 82)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(137, 18)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Ip>>> Sabit Zaman:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(30, 51)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(106, 18)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Ip>>> Yüzdesi:"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox8.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox8.Controls.Add(Me.ListBox7)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox8.Controls.Add(Me.RadioButton9)
        Me.GroupBox8.Controls.Add(Me.RadioButton10)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 237)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Faz Aşırı Akım (Ip>>)"
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 2
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown21.Location = New System.Drawing.Point(208, 138)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown21.TabIndex = 40
        Me.NumericUpDown21.Value = New Decimal(New Integer() {15, 0, 0, 131072})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(289, 140)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 18)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "saniye"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 2
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown15.Location = New System.Drawing.Point(208, 108)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown15.TabIndex = 37
        Me.NumericUpDown15.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.ItemHeight = 18
        Me.ListBox7.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox7.Location = New System.Drawing.Point(208, 78)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(166, 22)
        Me.ListBox7.TabIndex = 36
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(208, 49)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown16.TabIndex = 13
        Me.NumericUpDown16.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton9.Location = New System.Drawing.Point(268, 18)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton9.TabIndex = 6
        Me.RadioButton9.Text = "Etkisiz"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton10.Location = New System.Drawing.Point(208, 18)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton10.TabIndex = 5
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Etkili"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(30, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 18)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Ip>>"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(30, 82)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(82, 18)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Ip>> Eğrisi:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(30, 110)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(180, 18)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Ip>> Ters Zaman Çarpanı:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(30, 140)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(128, 18)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Ip>> Sabit Zaman:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(30, 51)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(97, 18)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Ip>> Yüzdesi:"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox7.Controls.Add(Me.ListBox6)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox7.Controls.Add(Me.RadioButton8)
        Me.GroupBox7.Controls.Add(Me.RadioButton7)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 61)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Faz Pick Up Akımı (Ip>)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(289, 140)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 18)
        Me.Label43.TabIndex = 39
        Me.Label43.Text = "saniye"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 2
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown13.Location = New System.Drawing.Point(208, 138)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown13.TabIndex = 38
        Me.NumericUpDown13.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DecimalPlaces = 2
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown12.Location = New System.Drawing.Point(208, 108)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
    End Sub

End Class
