Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ComboBox4 As System.Windows.Forms.ComboBox = New System.Windows.Forms.ComboBox
        ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ComboBox4.Items.AddRange(New Object() {"Otomatik", "Elle"})
        ComboBox4.Location = New System.Drawing.Point(216, 213)
        ComboBox4.Name = "ComboBox4"
        ComboBox4.Size = New System.Drawing.Size(97, 25)
        ComboBox4.TabIndex = 39
        ComboBox4.Tag = "Otomatik"
        ComboBox4.Visible = False
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(874, 615)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel32)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(866, 584)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Röle"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Lavender
        Me.Panel32.Controls.Add(Me.Label1)
        Me.Panel32.Controls.Add(Me.Label21)
        Me.Panel32.Controls.Add(Me.Label188)
        Me.Panel32.Controls.Add(Me.Label187)
        Me.Panel32.Controls.Add(Me.Label186)
        Me.Panel32.Controls.Add(Me.Label185)
        Me.Panel32.Controls.Add(Me.PictureBox2)
        Me.Panel32.Controls.Add(Me.PictureBox1)
        Me.Panel32.Location = New System.Drawing.Point(5, 6)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(854, 572)
        Me.Panel32.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(246, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(362, 120)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(168, 533)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(519, 13)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Örnek Teknik / Deniz Kaya / Elektrik-Elektronik Mühendisi / Röle ve SCA" & _
            "DA Sistemleri Sorumlusu"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label188.Location = New System.Drawing.Point(354, 473)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(146, 17)
        Me.Label188.TabIndex = 13
        Me.Label188.Text = "Adres: Örnek Mahallesi / Örnekşehir"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label187.Location = New System.Drawing.Point(376, 498)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(102, 17)
        Me.Label187.TabIndex = 12
        Me.Label187.Text = "www.ornek-teknik.example"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label186.Location = New System.Drawing.Point(344, 447)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(166, 17)
        Me.Label186.TabIndex = 11
        Me.Label186.Text = "Faks: +90 000 000 00 01"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label185.Location = New System.Drawing.Point(335, 423)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(184, 17)
        Me.Label185.TabIndex = 10
        Me.Label185.Text = "Telefon: +90 000 000 00 00"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(286, 135)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(281, 193)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(344, 343)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(165, 59)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(866, 584)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Genel Ayarlar"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox5.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox5.Location = New System.Drawing.Point(19, 242)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(398, 320)
        Me.GroupBox5.TabIndex = 38
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Otomatik Tekrar Kapama Ayarları:"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DecimalPlaces = 1
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown10.Location = New System.Drawing.Point(231, 192)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown10.TabIndex = 35
        Me.NumericUpDown10.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DecimalPlaces = 1
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown9.Location = New System.Drawing.Point(231, 221)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown9.TabIndex = 34
        Me.NumericUpDown9.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DecimalPlaces = 1
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8.Location = New System.Drawing.Point(231, 250)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown8.TabIndex = 33
        Me.NumericUpDown8.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(319, 250)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 17)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "saniye"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(319, 221)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 17)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = "saniye"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(319, 192)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(49, 17)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "saniye"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(319, 105)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 17)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "saniye"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(231, 105)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown7.TabIndex = 25
        Me.NumericUpDown7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(319, 163)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 17)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "saniye"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DecimalPlaces = 1
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6.Location = New System.Drawing.Point(231, 163)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown6.TabIndex = 23
        Me.NumericUpDown6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(231, 76)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown5.TabIndex = 22
        Me.NumericUpDown5.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton5.Location = New System.Drawing.Point(231, 45)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(55, 21)
        Me.RadioButton5.TabIndex = 18
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Etkili"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton6.Location = New System.Drawing.Point(292, 45)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(66, 21)
        Me.RadioButton6.TabIndex = 19
        Me.RadioButton6.Text = "Etkisiz"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(17, 105)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 17)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Kilitleme Süresi:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(17, 250)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(190, 17)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "4. Kapama  Bekleme Süresi: "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(17, 221)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(190, 17)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "3. Kapama  Bekleme Süresi: "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(17, 192)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(190, 17)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "2. Kapama  Bekleme Süresi: "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(17, 163)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(190, 17)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "1. Kapama  Bekleme Süresi: "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(17, 76)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(211, 17)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Otomatik Tekrar Kapama Sayısı:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(17, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Otomatik Tekrar Kapama:"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox4.Controls.Add(Me.Label197)
        Me.GroupBox4.Controls.Add(ComboBox4)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.ListBox5)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.ListBox3)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.ListBox2)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.ListBox4)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox4.Location = New System.Drawing.Point(448, 242)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(398, 320)
        Me.GroupBox4.TabIndex = 37
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Diğer Ayarlar:"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(238, 250)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(67, 17)
        Me.Label197.TabIndex = 40
        Me.Label197.Text = "Label197"
        Me.Label197.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(17, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(170, 17)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Açma Kontağı Resetleme:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(17, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 17)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Etkili Ayar Grubu:"
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 17
        Me.ListBox5.Items.AddRange(New Object() {"Otomatik", "Elle"})
        Me.ListBox5.Location = New System.Drawing.Point(231, 76)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(82, 21)
        Me.ListBox5.TabIndex = 35
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(17, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 17)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Açma Testi:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(17, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 17)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Açma Denetimi:"
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 17
        Me.ListBox3.Items.AddRange(New Object() {"Olsun", "Olmasın"})
        Me.ListBox3.Location = New System.Drawing.Point(231, 105)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(82, 21)
        Me.ListBox3.TabIndex = 31
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(17, 134)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 17)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Soğuk Yük Sezme:"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 17
        Me.ListBox2.Items.AddRange(New Object() {"Olsun", "Olmasın"})
        Me.ListBox2.Location = New System.Drawing.Point(231, 134)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(82, 21)
        Me.ListBox2.TabIndex = 30
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(301, 45)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(74, 21)
        Me.RadioButton4.TabIndex = 28
        Me.RadioButton4.Text = "2. Grup"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 17
        Me.ListBox4.Items.AddRange(New Object() {"Olmasın", "Olsun"})
        Me.ListBox4.Location = New System.Drawing.Point(231, 163)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(82, 21)
        Me.ListBox4.TabIndex = 32
        Me.ListBox4.Tag = ""
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(231, 45)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(74, 21)
        Me.RadioButton3.TabIndex = 27
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "1. Grup"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox2.Controls.Add(Me.Label127)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label195)
        Me.GroupBox2.Controls.Add(Me.Label194)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox2.Controls.Add(Me.Label193)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox2.Location = New System.Drawing.Point(19, 43)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(398, 175)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Akım Trafosu Ayarları:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(319, 134)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(48, 17)
        Me.Label127.TabIndex = 36
        Me.Label127.Text = "amper"
        Me.Label127.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(319, 105)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 17)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "amper"
        Me.Label22.Visible = False
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label195.Location = New System.Drawing.Point(319, 47)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(48, 17)
        Me.Label195.TabIndex = 19
        Me.Label195.Text = "amper"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label194.Location = New System.Drawing.Point(319, 76)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(48, 17)
        Me.Label194.TabIndex = 18
        Me.Label194.Text = "amper"
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown59.Location = New System.Drawing.Point(231, 76)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown59.TabIndex = 17
        Me.NumericUpDown59.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label193.Location = New System.Drawing.Point(17, 76)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(163, 17)
        Me.Label193.TabIndex = 16
        Me.Label193.Text = "Akım Trafosu Sekonderi:"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(231, 134)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown1.TabIndex = 8
        Me.NumericUpDown1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Visible = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(231, 47)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown3.TabIndex = 12
        Me.NumericUpDown3.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(17, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 17)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Akım Trafosu Primeri:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(17, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Toprak Akım Trafosu Sekonderi:"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(17, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(190, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Faz Akım Trafosu Sekonderi:"
        Me.Label2.Visible = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(231, 105)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown2.TabIndex = 9
        Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Location = New System.Drawing.Point(448, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(398, 175)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kesici Hatası Ayarları:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(17, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 17)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Kesici Hatası Resetleme:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(17, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 17)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Kesici Hatası Kontağı:"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(231, 45)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(55, 21)
        Me.RadioButton1.TabIndex = 16
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Etkili"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(292, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(66, 21)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.Text = "Etkisiz"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(319, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 17)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "milisaniye"
        '
        'ListBox1
        '
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Items.AddRange(New Object() {"Otomatik", "Elle"})
        Me.ListBox1.Location = New System.Drawing.Point(231, 76)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(82, 21)
        Me.ListBox1.TabIndex = 20
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(231, 105)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown4.TabIndex = 21
        Me.NumericUpDown4.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(17, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 17)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Kesici Hatası Zamanı:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabControl2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(866, 584)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Koruma Ayarları"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(848, 577)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(840, 546)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "1. Ayar Grubu"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TabControl3)
        Me.GroupBox10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox10.Location = New System.Drawing.Point(427, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(410, 537)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Toprak Akımı Koruma Ayarları:"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Location = New System.Drawing.Point(6, 23)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(401, 511)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox13)
        Me.TabPage8.Controls.Add(Me.GroupBox12)
        Me.TabPage8.Controls.Add(Me.GroupBox11)
        Me.TabPage8.Location = New System.Drawing.Point(4, 27)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(393, 480)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Ie Seçimli Koruma"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox13.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox13.Controls.Add(Me.ListBox9)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox13.Controls.Add(Me.RadioButton17)
        Me.GroupBox13.Controls.Add(Me.RadioButton18)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.Label56)
        Me.GroupBox13.Controls.Add(Me.Label57)
        Me.GroupBox13.Controls.Add(Me.Label58)
        Me.GroupBox13.Controls.Add(Me.Label59)
        Me.GroupBox13.Location = New System.Drawing.Point(3, 11)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(386, 170)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Toprak Pick Up Akımı (Ie>)"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 2
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown14.Location = New System.Drawing.Point(216, 138)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown14.TabIndex = 40
        Me.NumericUpDown14.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(297, 140)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(50, 18)
        Me.Label54.TabIndex = 39
        Me.Label54.Text = "saniye"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.DecimalPlaces = 2
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown25.Location = New System.Drawing.Point(216, 108)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown25.TabIndex = 37
        Me.NumericUpDown25.Value = New Decimal(New Integer() {8, 0, 0, 131072})
        '
        'ListBox9
        '
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 18
        Me.ListBox9.Items.AddRange(New Object() {"Ters 1 (C1)", "Ters 2 (C2)", "Çok Ters (C3) ", "Aşırı Ters (C4)", "Uzun Süreli Ters (C5)", "Sabit Zamanlı (E6)"})
        Me.ListBox9.Location = New System.Drawing.Point(216, 78)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(166, 22)
        Me.ListBox9.TabIndex = 36
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(216, 49)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(75, 24)
        Me.NumericUpDown26.TabIndex = 13
        Me.NumericUpDown26.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton17.Location = New System.Drawing.Point(276, 18)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton17.TabIndex = 6
        Me.RadioButton17.Text = "Etkisiz"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Checked = True
        Me.RadioButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton18.Location = New System.Drawing.Point(216, 18)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(57, 22)
        Me.RadioButton18.TabIndex = 5
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "Etkili"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(30, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 18)
        Me.Label55.TabIndex = 4
        Me.Label55.Text = "Ie>"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(30, 82)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(73, 18)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "Ie> Eğrisi:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(30, 110)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(171, 18)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "Ie> Ters Zaman Çarpanı:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(30, 140)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(119, 18)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Ie> Sabit Zaman:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(30, 51)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 18)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Ie> Yüzdesi:"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox12.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox12.Controls.Add(Me.ListBox8)
    End Sub

End Class
