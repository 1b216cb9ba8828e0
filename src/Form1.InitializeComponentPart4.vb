Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown12.TabIndex = 37
        Me.NumericUpDown12.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ListBox6.ItemHeight = 18
        Me.ListBox6.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox6.Location = New System.Drawing.Point(208, 78)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(166, 22)
        Me.ListBox6.TabIndex = 36
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(208, 49)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown11.TabIndex = 13
        Me.NumericUpDown11.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton8.Location = New System.Drawing.Point(268, 18)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton8.TabIndex = 6
        Me.RadioButton8.Text = "Etkisiz"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton7.Location = New System.Drawing.Point(208, 18)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton7.TabIndex = 5
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Etkili"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(30, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 18)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Ip>"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(30, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 18)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Ip> Eğrisi:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(30, 110)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(171, 18)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Ip> Ters Zaman Çarpanı:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(30, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(119, 18)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Ip> Sabit Zaman:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(30, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 18)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Ip> Yüzdesi:"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        Me.TabPage7.Controls.Add(Me.GroupBox24)
        Me.TabPage7.Location = New System.Drawing.Point(4, 27)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(840, 546)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "2. Ayar Grubu"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TabControl4)
        Me.GroupBox17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox17.Location = New System.Drawing.Point(427, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(410, 537)
        Me.GroupBox17.TabIndex = 3
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Toprak Akımı Koruma Ayarları:"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Location = New System.Drawing.Point(6, 23)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(401, 511)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox18)
        Me.TabPage10.Controls.Add(Me.GroupBox19)
        Me.TabPage10.Controls.Add(Me.GroupBox20)
        Me.TabPage10.Location = New System.Drawing.Point(4, 27)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(393, 480)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Ie Seçimli Koruma"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox18.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox18.Controls.Add(Me.Label76)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox18.Controls.Add(Me.ListBox12)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox18.Controls.Add(Me.RadioButton25)
        Me.GroupBox18.Controls.Add(Me.RadioButton26)
        Me.GroupBox18.Controls.Add(Me.Label77)
        Me.GroupBox18.Controls.Add(Me.Label78)
        Me.GroupBox18.Controls.Add(Me.Label79)
        Me.GroupBox18.Controls.Add(Me.Label80)
        Me.GroupBox18.Controls.Add(Me.Label81)
        Me.GroupBox18.Location = New System.Drawing.Point(3, 11)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox18.TabIndex = 5
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Toprak Pick Up Akımı (Ie>)"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.DecimalPlaces = 2
        Me.NumericUpDown35.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown35.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown35.TabIndex = 40
        Me.NumericUpDown35.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(297, 140)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(50, 18)
        Me.Label76.TabIndex = 39
        Me.Label76.Text = "saniye"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.DecimalPlaces = 2
        Me.NumericUpDown36.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown36.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown36.TabIndex = 37
        Me.NumericUpDown36.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox12
        '
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.ItemHeight = 18
        Me.ListBox12.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox12.Location = New System.Drawing.Point(216, 78)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(166, 22)
        Me.ListBox12.TabIndex = 36
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown37.TabIndex = 13
        Me.NumericUpDown37.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton25.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton25.TabIndex = 6
        Me.RadioButton25.Text = "Etkisiz"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Checked = True
        Me.RadioButton26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton26.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton26.TabIndex = 5
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "Etkili"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(30, 20)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(28, 18)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "Ie>"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(30, 82)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(73, 18)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "Ie> Eğrisi:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(30, 110)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(171, 18)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "Ie> Ters Zaman Çarpanı:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(30, 140)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(119, 18)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Ie> Sabit Zaman:"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(30, 51)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(88, 18)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Ie> Yüzdesi:"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox19.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox19.Controls.Add(Me.Label82)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox19.Controls.Add(Me.ListBox13)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox19.Controls.Add(Me.RadioButton27)
        Me.GroupBox19.Controls.Add(Me.RadioButton28)
        Me.GroupBox19.Controls.Add(Me.Label83)
        Me.GroupBox19.Controls.Add(Me.Label84)
        Me.GroupBox19.Controls.Add(Me.Label85)
        Me.GroupBox19.Controls.Add(Me.Label86)
        Me.GroupBox19.Controls.Add(Me.Label87)
        Me.GroupBox19.Location = New System.Drawing.Point(3, 187)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox19.TabIndex = 4
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Toprak Aşırı Akım (Ie>>)"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.DecimalPlaces = 2
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown38.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown38.TabIndex = 40
        Me.NumericUpDown38.Value = New Decimal(New Integer() {25, 0, 0, 131072})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(297, 140)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(50, 18)
        Me.Label82.TabIndex = 39
        Me.Label82.Text = "saniye"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.DecimalPlaces = 2
        Me.NumericUpDown39.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown39.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown39.TabIndex = 37
        Me.NumericUpDown39.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox13
        '
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.ItemHeight = 18
        Me.ListBox13.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox13.Location = New System.Drawing.Point(216, 78)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(166, 22)
        Me.ListBox13.TabIndex = 36
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown40.TabIndex = 13
        Me.NumericUpDown40.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton27.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton27.TabIndex = 6
        Me.RadioButton27.Text = "Etkisiz"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Checked = True
        Me.RadioButton28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton28.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton28.TabIndex = 5
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "Etkili"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(30, 20)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(37, 18)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "Ie>>"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(30, 82)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(82, 18)
        Me.Label84.TabIndex = 3
        Me.Label84.Text = "Ie>> Eğrisi:"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(30, 110)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(180, 18)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "Ie>> Ters Zaman Çarpanı:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(30, 140)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(128, 18)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "Ie>> Sabit Zaman:"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(30, 51)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(97, 18)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Ie>> Yüzdesi:"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox20.Controls.Add(Me.Label88)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown41)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox20.Controls.Add(Me.RadioButton29)
        Me.GroupBox20.Controls.Add(Me.RadioButton30)
        Me.GroupBox20.Controls.Add(Me.Label89)
        Me.GroupBox20.Controls.Add(Me.Label90)
        Me.GroupBox20.Controls.Add(Me.Label91)
        Me.GroupBox20.Location = New System.Drawing.Point(3, 363)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(386, 115)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Toprak Ani Aşırı Akım (Ie>>>)"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(297, 82)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(50, 18)
        Me.Label88.TabIndex = 39
        Me.Label88.Text = "saniye"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.DecimalPlaces = 2
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown41.Location = New System.Drawing.Point(216, 80)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {200, 0, 0, 131072})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown41.TabIndex = 38
        Me.NumericUpDown41.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown42.TabIndex = 13
        Me.NumericUpDown42.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton29.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton29.TabIndex = 6
        Me.RadioButton29.Text = "Etkisiz"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Checked = True
        Me.RadioButton30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton30.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton30.TabIndex = 5
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "Etkili"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(30, 20)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(46, 18)
        Me.Label89.TabIndex = 4
        Me.Label89.Text = "Ie>>>"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(30, 82)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(137, 18)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "Ie>>> Sabit Zaman:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(30, 51)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(106, 18)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Ie>>> Yüzdesi:"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox21)
        Me.TabPage11.Controls.Add(Me.GroupBox22)
        Me.TabPage11.Controls.Add(Me.GroupBox23)
        Me.TabPage11.Location = New System.Drawing.Point(4, 27)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(393, 480)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "3Io Seçimli Koruma"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox21.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox21.Controls.Add(Me.Label92)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox21.Controls.Add(Me.ListBox14)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox21.Controls.Add(Me.RadioButton31)
        Me.GroupBox21.Controls.Add(Me.RadioButton32)
        Me.GroupBox21.Controls.Add(Me.Label93)
        Me.GroupBox21.Controls.Add(Me.Label94)
        Me.GroupBox21.Controls.Add(Me.Label95)
        Me.GroupBox21.Controls.Add(Me.Label96)
        Me.GroupBox21.Controls.Add(Me.Label97)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 11)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox21.TabIndex = 8
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Artık Pick Up Akımı (3Io>)"
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.DecimalPlaces = 2
        Me.NumericUpDown43.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown43.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown43.TabIndex = 40
        Me.NumericUpDown43.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(296, 140)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(50, 18)
        Me.Label92.TabIndex = 39
        Me.Label92.Text = "saniye"
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.DecimalPlaces = 2
        Me.NumericUpDown44.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown44.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown44.TabIndex = 37
        Me.NumericUpDown44.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox14
        '
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.ItemHeight = 18
        Me.ListBox14.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox14.Location = New System.Drawing.Point(216, 78)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.Size = New System.Drawing.Size(166, 22)
        Me.ListBox14.TabIndex = 36
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown45.TabIndex = 13
        Me.NumericUpDown45.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Checked = True
        Me.RadioButton31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton31.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton31.TabIndex = 6
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "Etkisiz"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton32.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton32.TabIndex = 5
        Me.RadioButton32.Text = "Etkili"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(30, 20)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(37, 18)
        Me.Label93.TabIndex = 4
        Me.Label93.Text = "3Io>"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(30, 82)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(82, 18)
        Me.Label94.TabIndex = 3
        Me.Label94.Text = "3Io> Eğrisi:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(30, 110)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(180, 18)
        Me.Label95.TabIndex = 2
        Me.Label95.Text = "3Io> Ters Zaman Çarpanı:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(30, 140)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(128, 18)
        Me.Label96.TabIndex = 1
        Me.Label96.Text = "3Io> Sabit Zaman:"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(30, 51)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(97, 18)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "3Io> Yüzdesi:"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox22.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox22.Controls.Add(Me.Label98)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox22.Controls.Add(Me.ListBox15)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox22.Controls.Add(Me.RadioButton33)
        Me.GroupBox22.Controls.Add(Me.RadioButton34)
        Me.GroupBox22.Controls.Add(Me.Label99)
        Me.GroupBox22.Controls.Add(Me.Label100)
        Me.GroupBox22.Controls.Add(Me.Label101)
        Me.GroupBox22.Controls.Add(Me.Label102)
        Me.GroupBox22.Controls.Add(Me.Label103)
        Me.GroupBox22.Location = New System.Drawing.Point(3, 187)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox22.TabIndex = 7
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Artık Aşırı Akım (3Io>>)"
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.DecimalPlaces = 2
        Me.NumericUpDown46.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown46.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown46.TabIndex = 40
        Me.NumericUpDown46.Value = New Decimal(New Integer() {25, 0, 0, 131072})
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(297, 140)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(50, 18)
        Me.Label98.TabIndex = 39
        Me.Label98.Text = "saniye"
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.DecimalPlaces = 2
        Me.NumericUpDown47.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown47.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown47.TabIndex = 37
        Me.NumericUpDown47.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox15
        '
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.ItemHeight = 18
        Me.ListBox15.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox15.Location = New System.Drawing.Point(216, 78)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.Size = New System.Drawing.Size(166, 22)
        Me.ListBox15.TabIndex = 36
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown48.TabIndex = 13
        Me.NumericUpDown48.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Checked = True
        Me.RadioButton33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton33.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton33.TabIndex = 6
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "Etkisiz"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton34.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton34.TabIndex = 5
        Me.RadioButton34.Text = "Etkili"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(30, 20)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(46, 18)
        Me.Label99.TabIndex = 4
        Me.Label99.Text = "3Io>>"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(30, 82)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(91, 18)
        Me.Label100.TabIndex = 3
        Me.Label100.Text = "3Io>> Eğrisi:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(30, 110)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(189, 18)
        Me.Label101.TabIndex = 2
        Me.Label101.Text = "3Io>> Ters Zaman Çarpanı:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(30, 140)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(137, 18)
        Me.Label102.TabIndex = 1
        Me.Label102.Text = "3Io>> Sabit Zaman:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(30, 51)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(106, 18)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "3Io>> Yüzdesi:"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox23.Controls.Add(Me.Label104)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox23.Controls.Add(Me.RadioButton35)
        Me.GroupBox23.Controls.Add(Me.RadioButton36)
        Me.GroupBox23.Controls.Add(Me.Label105)
        Me.GroupBox23.Controls.Add(Me.Label106)
        Me.GroupBox23.Controls.Add(Me.Label107)
        Me.GroupBox23.Location = New System.Drawing.Point(3, 363)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(386, 115)
        Me.GroupBox23.TabIndex = 6
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Artık Ani Aşırı Akım (3Io>>>)"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(297, 82)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(50, 18)
        Me.Label104.TabIndex = 39
        Me.Label104.Text = "saniye"
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.DecimalPlaces = 2
        Me.NumericUpDown49.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown49.Location = New System.Drawing.Point(216, 80)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {200, 0, 0, 131072})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown49.TabIndex = 38
        Me.NumericUpDown49.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown50.TabIndex = 13
        Me.NumericUpDown50.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Checked = True
        Me.RadioButton35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton35.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton35.TabIndex = 6
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "Etkisiz"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton36.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton36.TabIndex = 5
        Me.RadioButton36.Text = "Etkili"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(30, 20)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(55, 18)
        Me.Label105.TabIndex = 4
        Me.Label105.Text = "3Io>>>"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(30, 82)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(146, 18)
        Me.Label106.TabIndex = 1
        Me.Label106.Text = "3Io>>> Sabit Zaman:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(30, 51)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(115, 18)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "3Io>>> Yüzdesi:"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.GroupBox25)
        Me.GroupBox24.Controls.Add(Me.GroupBox26)
        Me.GroupBox24.Controls.Add(Me.GroupBox27)
        Me.GroupBox24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox24.Location = New System.Drawing.Point(19, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(402, 537)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Faz Akımı Koruma Ayarları:"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox25.Controls.Add(Me.Label108)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox25.Controls.Add(Me.RadioButton37)
        Me.GroupBox25.Controls.Add(Me.RadioButton38)
        Me.GroupBox25.Controls.Add(Me.Label109)
        Me.GroupBox25.Controls.Add(Me.Label110)
        Me.GroupBox25.Controls.Add(Me.Label111)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(386, 115)
        Me.GroupBox25.TabIndex = 2
    End Sub

End Class
