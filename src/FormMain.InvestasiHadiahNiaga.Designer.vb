Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        '
        'btInfoNishabZakatInvestasi
        '
        Me.btInfoNishabZakatInvestasi.Name = "btInfoNishabZakatInvestasi"
        Me.btInfoNishabZakatInvestasi.Size = New System.Drawing.Size(23, 22)
        Me.btInfoNishabZakatInvestasi.TabIndex = 17
        Me.btInfoNishabZakatInvestasi.UseVisualStyleBackColor = False
        '
        'tpResultZakatInvestasi
        '
        Me.tpResultZakatInvestasi.Location = New System.Drawing.Point(4, 22)
        Me.tpResultZakatInvestasi.Name = "tpResultZakatInvestasi"
        Me.tpResultZakatInvestasi.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResultZakatInvestasi.Size = New System.Drawing.Size(900, 548)
        Me.tpResultZakatInvestasi.TabIndex = 1
        Me.tpResultZakatInvestasi.Text = "Hasil Perhitungan"
        Me.tpResultZakatInvestasi.UseVisualStyleBackColor = True
        '
        'CustomPanel28
        '
        Me.CustomPanel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel28.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel28.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel28.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel28.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel28.Location = New System.Drawing.Point(918, 29)
        Me.CustomPanel28.Name = "CustomPanel28"
        Me.CustomPanel28.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel28.TabIndex = 7
        '
        'CustomPanel29
        '
        Me.CustomPanel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel29.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel29.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel29.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel29.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel29.Location = New System.Drawing.Point(0, 29)
        Me.CustomPanel29.Name = "CustomPanel29"
        Me.CustomPanel29.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel29.TabIndex = 6
        '
        'CustomPanel30
        '
        Me.CustomPanel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel30.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel30.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel30.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel30.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel30.Location = New System.Drawing.Point(0, 603)
        Me.CustomPanel30.Name = "CustomPanel30"
        Me.CustomPanel30.Size = New System.Drawing.Size(928, 41)
        Me.CustomPanel30.TabIndex = 5
        '
        'CustomPanel31
        '
        Me.CustomPanel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel31.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel31.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel31.Controls.Add(Me.Label6)
        Me.CustomPanel31.Controls.Add(Me.btToolTipZakatInvestasi)
        Me.CustomPanel31.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel31.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel31.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel31.Name = "CustomPanel31"
        Me.CustomPanel31.Size = New System.Drawing.Size(928, 29)
        Me.CustomPanel31.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(54, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "ZAKAT INVESTASI"
        '
        'btToolTipZakatInvestasi
        '
        Me.btToolTipZakatInvestasi.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatInvestasi.BackgroundImage = CType(resources.GetObject("btToolTipZakatInvestasi.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatInvestasi.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatInvestasi.Name = "btToolTipZakatInvestasi"
        Me.btToolTipZakatInvestasi.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatInvestasi.TabIndex = 11
        Me.btToolTipZakatInvestasi.UseVisualStyleBackColor = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.CustomPanel48)
        Me.TabPage7.Controls.Add(Me.CustomPanel32)
        Me.TabPage7.Controls.Add(Me.CustomPanel33)
        Me.TabPage7.Controls.Add(Me.CustomPanel34)
        Me.TabPage7.Controls.Add(Me.CustomPanel35)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(928, 644)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Zakat Hadiah dan Sejenisnya"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'CustomPanel48
        '
        Me.CustomPanel48.BackColor = System.Drawing.Color.White
        Me.CustomPanel48.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel48.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel48.Controls.Add(Me.tcZakatHadiah)
        Me.CustomPanel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel48.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel48.Location = New System.Drawing.Point(10, 29)
        Me.CustomPanel48.Name = "CustomPanel48"
        Me.CustomPanel48.Size = New System.Drawing.Size(908, 574)
        Me.CustomPanel48.TabIndex = 8
        '
        'tcZakatHadiah
        '
        Me.tcZakatHadiah.Controls.Add(Me.TabPage22)
        Me.tcZakatHadiah.Controls.Add(Me.tpResultZakatHadiah)
        Me.tcZakatHadiah.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcZakatHadiah.Location = New System.Drawing.Point(0, 0)
        Me.tcZakatHadiah.Name = "tcZakatHadiah"
        Me.tcZakatHadiah.SelectedIndex = 0
        Me.tcZakatHadiah.Size = New System.Drawing.Size(908, 574)
        Me.tcZakatHadiah.TabIndex = 0
        '
        'TabPage22
        '
        Me.TabPage22.AutoScroll = True
        Me.TabPage22.Controls.Add(Me.btHitungZakatHadiah)
        Me.TabPage22.Controls.Add(Me.GroupBox10)
        Me.TabPage22.Controls.Add(Me.GroupBox9)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(900, 548)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = "Input"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'btHitungZakatHadiah
        '
        Me.btHitungZakatHadiah.Location = New System.Drawing.Point(322, 395)
        Me.btHitungZakatHadiah.Name = "btHitungZakatHadiah"
        Me.btHitungZakatHadiah.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatHadiah.TabIndex = 3
        Me.btHitungZakatHadiah.Text = "&Hitung"
        Me.btHitungZakatHadiah.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.nudHibahTerduga)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.nudHibahTidakTerduga)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Controls.Add(Me.nudKomisiProfesi)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.nudKomisiPerusahaan)
        Me.GroupBox10.Controls.Add(Me.nudHadiahGaji)
        Me.GroupBox10.Location = New System.Drawing.Point(19, 197)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(662, 181)
        Me.GroupBox10.TabIndex = 13
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Hadiah dan Sejenisnya"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(364, 82)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(223, 13)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "Hibah yang sudah diduga dan diharap"
        '
        'nudHibahTerduga
        '
        Me.nudHibahTerduga.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHibahTerduga.Location = New System.Drawing.Point(503, 98)
        Me.nudHibahTerduga.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudHibahTerduga.Name = "nudHibahTerduga"
        Me.nudHibahTerduga.Size = New System.Drawing.Size(149, 21)
        Me.nudHibahTerduga.TabIndex = 30
        Me.nudHibahTerduga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHibahTerduga.ThousandsSeparator = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(364, 33)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(151, 13)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "Hibah yang tidak terduga"
        '
        'nudHibahTidakTerduga
        '
        Me.nudHibahTidakTerduga.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHibahTidakTerduga.Location = New System.Drawing.Point(503, 49)
        Me.nudHibahTidakTerduga.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudHibahTidakTerduga.Name = "nudHibahTidakTerduga"
        Me.nudHibahTidakTerduga.Size = New System.Drawing.Size(149, 21)
        Me.nudHibahTidakTerduga.TabIndex = 28
        Me.nudHibahTidakTerduga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHibahTidakTerduga.ThousandsSeparator = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(21, 134)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(257, 13)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "Komisi dari hasil profesi seperti makelar, dll"
        '
        'nudKomisiProfesi
        '
        Me.nudKomisiProfesi.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudKomisiProfesi.Location = New System.Drawing.Point(160, 150)
        Me.nudKomisiProfesi.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudKomisiProfesi.Name = "nudKomisiProfesi"
        Me.nudKomisiProfesi.Size = New System.Drawing.Size(149, 21)
        Me.nudKomisiProfesi.TabIndex = 26
        Me.nudKomisiProfesi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKomisiProfesi.ThousandsSeparator = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(21, 95)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 13)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = "perusahaan"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(21, 82)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(239, 13)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "Komisi dari hasil prosentase keuntungan"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(21, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(207, 13)
        Me.Label40.TabIndex = 23
        Me.Label40.Text = "Hadiah yang berkaitan dengan gaji"
        '
        'nudKomisiPerusahaan
        '
        Me.nudKomisiPerusahaan.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudKomisiPerusahaan.Location = New System.Drawing.Point(160, 98)
        Me.nudKomisiPerusahaan.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudKomisiPerusahaan.Name = "nudKomisiPerusahaan"
        Me.nudKomisiPerusahaan.Size = New System.Drawing.Size(149, 21)
        Me.nudKomisiPerusahaan.TabIndex = 14
        Me.nudKomisiPerusahaan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKomisiPerusahaan.ThousandsSeparator = True
        '
        'nudHadiahGaji
        '
        Me.nudHadiahGaji.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHadiahGaji.Location = New System.Drawing.Point(160, 49)
        Me.nudHadiahGaji.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudHadiahGaji.Name = "nudHadiahGaji"
        Me.nudHadiahGaji.Size = New System.Drawing.Size(149, 21)
        Me.nudHadiahGaji.TabIndex = 13
        Me.nudHadiahGaji.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHadiahGaji.ThousandsSeparator = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.nudTotalMaalZakatHadiah)
        Me.GroupBox9.Controls.Add(Me.txtNishabEmasZakatHadiah)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.nudHargaEmas1GrZakatHadiah)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Controls.Add(Me.txtNishabZakatHadiah2)
        Me.GroupBox9.Controls.Add(Me.Label39)
        Me.GroupBox9.Controls.Add(Me.txtNishabZakatHadiah1)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.nudHargaBeras1KgZakatHadiah)
        Me.GroupBox9.Controls.Add(Me.btInfoNishabZakatHadiah)
        Me.GroupBox9.Location = New System.Drawing.Point(19, 18)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(662, 163)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Nishab"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Green
        Me.Label50.Location = New System.Drawing.Point(47, 143)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label50.Size = New System.Drawing.Size(262, 13)
        Me.Label50.TabIndex = 33
        Me.Label50.Text = "(Utk menghitung zakat selain hibah terduga)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Green
        Me.Label49.Location = New System.Drawing.Point(430, 143)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label49.Size = New System.Drawing.Size(225, 13)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "(Utk menghitung zakat hibah terduga)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(338, 25)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(176, 13)
        Me.Label48.TabIndex = 31
        Me.Label48.Text = "Total Harta/Maal yang dimiliki"
        '
        'nudTotalMaalZakatHadiah
        '
        Me.nudTotalMaalZakatHadiah.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudTotalMaalZakatHadiah.Location = New System.Drawing.Point(521, 23)
        Me.nudTotalMaalZakatHadiah.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudTotalMaalZakatHadiah.Name = "nudTotalMaalZakatHadiah"
        Me.nudTotalMaalZakatHadiah.Size = New System.Drawing.Size(131, 21)
        Me.nudTotalMaalZakatHadiah.TabIndex = 30
        Me.nudTotalMaalZakatHadiah.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTotalMaalZakatHadiah.ThousandsSeparator = True
        '
        'txtNishabEmasZakatHadiah
        '
        Me.txtNishabEmasZakatHadiah.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabEmasZakatHadiah.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabEmasZakatHadiah.Location = New System.Drawing.Point(551, 101)
        Me.txtNishabEmasZakatHadiah.Name = "txtNishabEmasZakatHadiah"
        Me.txtNishabEmasZakatHadiah.ReadOnly = True
        Me.txtNishabEmasZakatHadiah.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabEmasZakatHadiah.TabIndex = 27
        Me.txtNishabEmasZakatHadiah.Text = "0"
        Me.txtNishabEmasZakatHadiah.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(390, 57)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(155, 13)
        Me.Label46.TabIndex = 24
        Me.Label46.Text = "Harga emas 1 gr 24 karat"
        '
        'nudHargaEmas1GrZakatHadiah
        '
        Me.nudHargaEmas1GrZakatHadiah.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaEmas1GrZakatHadiah.Location = New System.Drawing.Point(551, 55)
        Me.nudHargaEmas1GrZakatHadiah.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaEmas1GrZakatHadiah.Name = "nudHargaEmas1GrZakatHadiah"
        Me.nudHargaEmas1GrZakatHadiah.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaEmas1GrZakatHadiah.TabIndex = 25
        Me.nudHargaEmas1GrZakatHadiah.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaEmas1GrZakatHadiah.ThousandsSeparator = True
        Me.nudHargaEmas1GrZakatHadiah.Value = New Decimal(New Integer() {350000, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(390, 85)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(238, 13)
        Me.Label47.TabIndex = 26
        Me.Label47.Text = "Nishab zakat (Senilai 85 gr emas murni)"
        '
        'txtNishabZakatHadiah2
        '
        Me.txtNishabZakatHadiah2.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabZakatHadiah2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabZakatHadiah2.Location = New System.Drawing.Point(208, 119)
        Me.txtNishabZakatHadiah2.Name = "txtNishabZakatHadiah2"
        Me.txtNishabZakatHadiah2.ReadOnly = True
        Me.txtNishabZakatHadiah2.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabZakatHadiah2.TabIndex = 23
        Me.txtNishabZakatHadiah2.Text = "0"
        Me.txtNishabZakatHadiah2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(44, 103)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(211, 13)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "Nishab zakat (Senilai 750 kg beras)"
        '
        'txtNishabZakatHadiah1
        '
        Me.txtNishabZakatHadiah1.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabZakatHadiah1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabZakatHadiah1.Location = New System.Drawing.Point(208, 73)
        Me.txtNishabZakatHadiah1.Name = "txtNishabZakatHadiah1"
        Me.txtNishabZakatHadiah1.ReadOnly = True
        Me.txtNishabZakatHadiah1.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabZakatHadiah1.TabIndex = 21
        Me.txtNishabZakatHadiah1.Text = "0"
        Me.txtNishabZakatHadiah1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(44, 57)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(211, 13)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "Nishab zakat (Senilai 520 kg beras)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(96, 25)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(106, 13)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "Harga beras 1 kg"
        '
        'nudHargaBeras1KgZakatHadiah
        '
        Me.nudHargaBeras1KgZakatHadiah.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaBeras1KgZakatHadiah.Location = New System.Drawing.Point(208, 23)
        Me.nudHargaBeras1KgZakatHadiah.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaBeras1KgZakatHadiah.Name = "nudHargaBeras1KgZakatHadiah"
        Me.nudHargaBeras1KgZakatHadiah.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaBeras1KgZakatHadiah.TabIndex = 19
        Me.nudHargaBeras1KgZakatHadiah.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaBeras1KgZakatHadiah.ThousandsSeparator = True
        Me.nudHargaBeras1KgZakatHadiah.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'btInfoNishabZakatHadiah
        '
        Me.btInfoNishabZakatHadiah.BackColor = System.Drawing.Color.LightYellow
        Me.btInfoNishabZakatHadiah.BackgroundImage = CType(resources.GetObject("btInfoNishabZakatHadiah.BackgroundImage"), System.Drawing.Image)
        Me.btInfoNishabZakatHadiah.Location = New System.Drawing.Point(12, 20)
        Me.btInfoNishabZakatHadiah.Name = "btInfoNishabZakatHadiah"
        Me.btInfoNishabZakatHadiah.Size = New System.Drawing.Size(23, 22)
        Me.btInfoNishabZakatHadiah.TabIndex = 17
        Me.btInfoNishabZakatHadiah.UseVisualStyleBackColor = False
        '
        'tpResultZakatHadiah
        '
        Me.tpResultZakatHadiah.Location = New System.Drawing.Point(4, 22)
        Me.tpResultZakatHadiah.Name = "tpResultZakatHadiah"
        Me.tpResultZakatHadiah.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResultZakatHadiah.Size = New System.Drawing.Size(900, 548)
        Me.tpResultZakatHadiah.TabIndex = 1
        Me.tpResultZakatHadiah.Text = "Hasil Perhitungan"
        Me.tpResultZakatHadiah.UseVisualStyleBackColor = True
        '
        'CustomPanel32
        '
        Me.CustomPanel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel32.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel32.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel32.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel32.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel32.Location = New System.Drawing.Point(918, 29)
        Me.CustomPanel32.Name = "CustomPanel32"
        Me.CustomPanel32.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel32.TabIndex = 7
        '
        'CustomPanel33
        '
        Me.CustomPanel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel33.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel33.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel33.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel33.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel33.Location = New System.Drawing.Point(0, 29)
        Me.CustomPanel33.Name = "CustomPanel33"
        Me.CustomPanel33.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel33.TabIndex = 6
        '
        'CustomPanel34
        '
        Me.CustomPanel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel34.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel34.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel34.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel34.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel34.Location = New System.Drawing.Point(0, 603)
        Me.CustomPanel34.Name = "CustomPanel34"
        Me.CustomPanel34.Size = New System.Drawing.Size(928, 41)
        Me.CustomPanel34.TabIndex = 5
        '
        'CustomPanel35
        '
        Me.CustomPanel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel35.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel35.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel35.Controls.Add(Me.Label7)
        Me.CustomPanel35.Controls.Add(Me.btToolTipZakatHadiah)
        Me.CustomPanel35.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel35.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel35.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel35.Name = "CustomPanel35"
        Me.CustomPanel35.Size = New System.Drawing.Size(928, 29)
        Me.CustomPanel35.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(54, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(231, 14)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "ZAKAT HADIAH DAN SEJENISNYA"
        '
        'btToolTipZakatHadiah
        '
        Me.btToolTipZakatHadiah.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatHadiah.BackgroundImage = CType(resources.GetObject("btToolTipZakatHadiah.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatHadiah.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatHadiah.Name = "btToolTipZakatHadiah"
        Me.btToolTipZakatHadiah.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatHadiah.TabIndex = 11
        Me.btToolTipZakatHadiah.UseVisualStyleBackColor = False
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.CustomPanel49)
        Me.TabPage8.Controls.Add(Me.CustomPanel36)
        Me.TabPage8.Controls.Add(Me.CustomPanel37)
        Me.TabPage8.Controls.Add(Me.CustomPanel38)
        Me.TabPage8.Controls.Add(Me.CustomPanel39)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(928, 644)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Zakat Perniagaan-Zakat Perdagangan"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'CustomPanel49
        '
        Me.CustomPanel49.BackColor = System.Drawing.Color.White
        Me.CustomPanel49.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel49.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel49.Controls.Add(Me.tcZakatNiaga)
        Me.CustomPanel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel49.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel49.Location = New System.Drawing.Point(10, 29)
        Me.CustomPanel49.Name = "CustomPanel49"
        Me.CustomPanel49.Size = New System.Drawing.Size(908, 574)
        Me.CustomPanel49.TabIndex = 8
        '
        'tcZakatNiaga
        '
        Me.tcZakatNiaga.Controls.Add(Me.TabPage24)
        Me.tcZakatNiaga.Controls.Add(Me.tpResultZakatNiaga)
        Me.tcZakatNiaga.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcZakatNiaga.Location = New System.Drawing.Point(0, 0)
        Me.tcZakatNiaga.Name = "tcZakatNiaga"
        Me.tcZakatNiaga.SelectedIndex = 0
        Me.tcZakatNiaga.Size = New System.Drawing.Size(908, 574)
        Me.tcZakatNiaga.TabIndex = 0
        '
        'TabPage24
        '
        Me.TabPage24.AutoScroll = True
        Me.TabPage24.Controls.Add(Me.btHitungZakatNiaga)
        Me.TabPage24.Controls.Add(Me.tcNiagaTipePerusahaan)
        Me.TabPage24.Controls.Add(Me.GroupBox11)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(900, 548)
        Me.TabPage24.TabIndex = 0
        Me.TabPage24.Text = "Input"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'btHitungZakatNiaga
        '
        Me.btHitungZakatNiaga.Location = New System.Drawing.Point(20, 405)
        Me.btHitungZakatNiaga.Name = "btHitungZakatNiaga"
        Me.btHitungZakatNiaga.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatNiaga.TabIndex = 3
        Me.btHitungZakatNiaga.Text = "&Hitung"
        Me.btHitungZakatNiaga.UseVisualStyleBackColor = True
        '
        'tcNiagaTipePerusahaan
        '
        Me.tcNiagaTipePerusahaan.Controls.Add(Me.TabPage4)
        Me.tcNiagaTipePerusahaan.Controls.Add(Me.TabPage5)
        Me.tcNiagaTipePerusahaan.Location = New System.Drawing.Point(20, 176)
        Me.tcNiagaTipePerusahaan.Name = "tcNiagaTipePerusahaan"
        Me.tcNiagaTipePerusahaan.SelectedIndex = 0
        Me.tcNiagaTipePerusahaan.Size = New System.Drawing.Size(682, 223)
        Me.tcNiagaTipePerusahaan.TabIndex = 17
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lbStatusNishabZakatNiaga)
        Me.TabPage4.Controls.Add(Me.Label60)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.txtTotalKekayaanBersih)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(674, 197)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Perusahaan Dagang"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lbStatusNishabZakatNiaga
        '
        Me.lbStatusNishabZakatNiaga.AutoSize = True
        Me.lbStatusNishabZakatNiaga.ForeColor = System.Drawing.Color.Green
        Me.lbStatusNishabZakatNiaga.Location = New System.Drawing.Point(458, 173)
        Me.lbStatusNishabZakatNiaga.Name = "lbStatusNishabZakatNiaga"
        Me.lbStatusNishabZakatNiaga.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbStatusNishabZakatNiaga.Size = New System.Drawing.Size(136, 13)
        Me.lbStatusNishabZakatNiaga.TabIndex = 29
        Me.lbStatusNishabZakatNiaga.Text = "Belum melebihi nishab"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(163, 173)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(135, 13)
        Me.Label60.TabIndex = 28
        Me.Label60.Text = "Total Kekayaan Bersih"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label58)
        Me.GroupBox13.Controls.Add(Me.nudPiutang)
        Me.GroupBox13.Controls.Add(Me.Label57)
        Me.GroupBox13.Controls.Add(Me.nudKeuntungan)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.Label56)
        Me.GroupBox13.Controls.Add(Me.txtTotalKekayaan)
        Me.GroupBox13.Controls.Add(Me.nudModalDiputar)
        Me.GroupBox13.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(360, 145)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Debet"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(16, 79)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(176, 13)
        Me.Label58.TabIndex = 31
        Me.Label58.Text = "Piutang Yang Dapat Dicairkan"
        '
        'nudPiutang
        '
        Me.nudPiutang.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudPiutang.Location = New System.Drawing.Point(199, 77)
        Me.nudPiutang.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudPiutang.Name = "nudPiutang"
        Me.nudPiutang.Size = New System.Drawing.Size(149, 21)
        Me.nudPiutang.TabIndex = 30
        Me.nudPiutang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPiutang.ThousandsSeparator = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(118, 52)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(75, 13)
        Me.Label57.TabIndex = 29
        Me.Label57.Text = "Keuntungan"
        '
        'nudKeuntungan
        '
        Me.nudKeuntungan.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudKeuntungan.Location = New System.Drawing.Point(199, 50)
        Me.nudKeuntungan.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudKeuntungan.Name = "nudKeuntungan"
        Me.nudKeuntungan.Size = New System.Drawing.Size(149, 21)
        Me.nudKeuntungan.TabIndex = 28
        Me.nudKeuntungan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKeuntungan.ThousandsSeparator = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(107, 25)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(86, 13)
        Me.Label55.TabIndex = 27
        Me.Label55.Text = "Modal Diputar"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(97, 118)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(95, 13)
        Me.Label56.TabIndex = 26
        Me.Label56.Text = "Total Kekayaan"
        '
        'txtTotalKekayaan
        '
        Me.txtTotalKekayaan.BackColor = System.Drawing.SystemColors.Info
        Me.txtTotalKekayaan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalKekayaan.Location = New System.Drawing.Point(199, 115)
        Me.txtTotalKekayaan.Name = "txtTotalKekayaan"
        Me.txtTotalKekayaan.ReadOnly = True
        Me.txtTotalKekayaan.Size = New System.Drawing.Size(149, 21)
        Me.txtTotalKekayaan.TabIndex = 25
        Me.txtTotalKekayaan.Text = "0"
        Me.txtTotalKekayaan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudModalDiputar
        '
        Me.nudModalDiputar.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudModalDiputar.Location = New System.Drawing.Point(199, 23)
        Me.nudModalDiputar.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudModalDiputar.Name = "nudModalDiputar"
        Me.nudModalDiputar.Size = New System.Drawing.Size(149, 21)
        Me.nudModalDiputar.TabIndex = 12
        Me.nudModalDiputar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudModalDiputar.ThousandsSeparator = True
        '
        'txtTotalKekayaanBersih
        '
        Me.txtTotalKekayaanBersih.BackColor = System.Drawing.SystemColors.Info
        Me.txtTotalKekayaanBersih.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalKekayaanBersih.Location = New System.Drawing.Point(303, 170)
        Me.txtTotalKekayaanBersih.Name = "txtTotalKekayaanBersih"
        Me.txtTotalKekayaanBersih.ReadOnly = True
        Me.txtTotalKekayaanBersih.Size = New System.Drawing.Size(149, 21)
        Me.txtTotalKekayaanBersih.TabIndex = 27
        Me.txtTotalKekayaanBersih.Text = "0"
        Me.txtTotalKekayaanBersih.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.nudKerugian)
        Me.GroupBox12.Controls.Add(Me.Label54)
        Me.GroupBox12.Controls.Add(Me.nudHutang)
        Me.GroupBox12.Controls.Add(Me.Label59)
        Me.GroupBox12.Controls.Add(Me.txtTotalKerugian)
        Me.GroupBox12.Location = New System.Drawing.Point(388, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(275, 145)
        Me.GroupBox12.TabIndex = 16
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Kredit"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(52, 52)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 13)
        Me.Label53.TabIndex = 37
        Me.Label53.Text = "Kerugian"
        '
        'nudKerugian
        '
        Me.nudKerugian.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudKerugian.Location = New System.Drawing.Point(116, 50)
        Me.nudKerugian.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudKerugian.Name = "nudKerugian"
        Me.nudKerugian.Size = New System.Drawing.Size(149, 21)
        Me.nudKerugian.TabIndex = 36
        Me.nudKerugian.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKerugian.ThousandsSeparator = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(63, 25)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(47, 13)
        Me.Label54.TabIndex = 35
        Me.Label54.Text = "Hutang"
        '
        'nudHutang
        '
        Me.nudHutang.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHutang.Location = New System.Drawing.Point(116, 23)
        Me.nudHutang.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudHutang.Name = "nudHutang"
        Me.nudHutang.Size = New System.Drawing.Size(149, 21)
        Me.nudHutang.TabIndex = 34
        Me.nudHutang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHutang.ThousandsSeparator = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(20, 118)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(89, 13)
        Me.Label59.TabIndex = 33
        Me.Label59.Text = "Total Kerugian"
        '
        'txtTotalKerugian
        '
        Me.txtTotalKerugian.BackColor = System.Drawing.SystemColors.Info
        Me.txtTotalKerugian.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalKerugian.Location = New System.Drawing.Point(116, 115)
        Me.txtTotalKerugian.Name = "txtTotalKerugian"
        Me.txtTotalKerugian.ReadOnly = True
        Me.txtTotalKerugian.Size = New System.Drawing.Size(149, 21)
        Me.txtTotalKerugian.TabIndex = 32
        Me.txtTotalKerugian.Text = "0"
        Me.txtTotalKerugian.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(674, 197)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Perusahaan Jasa"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.nudJasaPendapatanBersih)
        Me.GroupBox14.Controls.Add(Me.nudJasaKekayaan)
        Me.GroupBox14.Controls.Add(Me.rbJasaPendapatanBersih)
        Me.GroupBox14.Controls.Add(Me.rbJasaKekayaan)
        Me.GroupBox14.Location = New System.Drawing.Point(19, 17)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(325, 105)
        Me.GroupBox14.TabIndex = 13
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Kekayaan / Pendapatan (Dalam Satu Tahun)"
        '
        'nudJasaPendapatanBersih
        '
        Me.nudJasaPendapatanBersih.Enabled = False
        Me.nudJasaPendapatanBersih.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJasaPendapatanBersih.Location = New System.Drawing.Point(160, 64)
        Me.nudJasaPendapatanBersih.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJasaPendapatanBersih.Name = "nudJasaPendapatanBersih"
        Me.nudJasaPendapatanBersih.Size = New System.Drawing.Size(149, 21)
        Me.nudJasaPendapatanBersih.TabIndex = 14
        Me.nudJasaPendapatanBersih.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJasaPendapatanBersih.ThousandsSeparator = True
        '
        'nudJasaKekayaan
        '
        Me.nudJasaKekayaan.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJasaKekayaan.Location = New System.Drawing.Point(160, 31)
        Me.nudJasaKekayaan.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJasaKekayaan.Name = "nudJasaKekayaan"
        Me.nudJasaKekayaan.Size = New System.Drawing.Size(149, 21)
        Me.nudJasaKekayaan.TabIndex = 13
        Me.nudJasaKekayaan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJasaKekayaan.ThousandsSeparator = True
        '
        'rbJasaPendapatanBersih
        '
        Me.rbJasaPendapatanBersih.AutoSize = True
        Me.rbJasaPendapatanBersih.Location = New System.Drawing.Point(23, 64)
        Me.rbJasaPendapatanBersih.Name = "rbJasaPendapatanBersih"
        Me.rbJasaPendapatanBersih.Size = New System.Drawing.Size(132, 17)
        Me.rbJasaPendapatanBersih.TabIndex = 1
        Me.rbJasaPendapatanBersih.Text = "Pendapatan Bersih"
        Me.rbJasaPendapatanBersih.UseVisualStyleBackColor = True
        '
        'rbJasaKekayaan
        '
        Me.rbJasaKekayaan.AutoSize = True
        Me.rbJasaKekayaan.Checked = True
        Me.rbJasaKekayaan.Location = New System.Drawing.Point(23, 31)
        Me.rbJasaKekayaan.Name = "rbJasaKekayaan"
        Me.rbJasaKekayaan.Size = New System.Drawing.Size(82, 17)
        Me.rbJasaKekayaan.TabIndex = 0
        Me.rbJasaKekayaan.TabStop = True
        Me.rbJasaKekayaan.Text = "Kekayaan"
        Me.rbJasaKekayaan.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtNishabEmasZakatNiaga)
        Me.GroupBox11.Controls.Add(Me.btInfoNishabZakatNiaga)
        Me.GroupBox11.Controls.Add(Me.nudHargaEmas1GrZakatNiaga)
        Me.GroupBox11.Controls.Add(Me.Label51)
        Me.GroupBox11.Controls.Add(Me.Label52)
        Me.GroupBox11.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(331, 115)
        Me.GroupBox11.TabIndex = 10
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Nishab"
        '
        'txtNishabEmasZakatNiaga
        '
        Me.txtNishabEmasZakatNiaga.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabEmasZakatNiaga.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabEmasZakatNiaga.Location = New System.Drawing.Point(218, 81)
        Me.txtNishabEmasZakatNiaga.Name = "txtNishabEmasZakatNiaga"
        Me.txtNishabEmasZakatNiaga.ReadOnly = True
        Me.txtNishabEmasZakatNiaga.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabEmasZakatNiaga.TabIndex = 9
        Me.txtNishabEmasZakatNiaga.Text = "0"
        Me.txtNishabEmasZakatNiaga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btInfoNishabZakatNiaga
        '
        Me.btInfoNishabZakatNiaga.BackColor = System.Drawing.Color.LightYellow
        Me.btInfoNishabZakatNiaga.BackgroundImage = CType(resources.GetObject("btInfoNishabZakatNiaga.BackgroundImage"), System.Drawing.Image)
        Me.btInfoNishabZakatNiaga.Location = New System.Drawing.Point(13, 20)
        Me.btInfoNishabZakatNiaga.Name = "btInfoNishabZakatNiaga"
        Me.btInfoNishabZakatNiaga.Size = New System.Drawing.Size(23, 22)
        Me.btInfoNishabZakatNiaga.TabIndex = 16
        Me.btInfoNishabZakatNiaga.UseVisualStyleBackColor = False
    End Sub

End Class
