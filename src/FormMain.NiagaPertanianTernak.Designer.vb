Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.nudHargaEmas1GrZakatNiaga.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaEmas1GrZakatNiaga.Location = New System.Drawing.Point(218, 32)
        Me.nudHargaEmas1GrZakatNiaga.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaEmas1GrZakatNiaga.Name = "nudHargaEmas1GrZakatNiaga"
        Me.nudHargaEmas1GrZakatNiaga.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaEmas1GrZakatNiaga.TabIndex = 7
        Me.nudHargaEmas1GrZakatNiaga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaEmas1GrZakatNiaga.ThousandsSeparator = True
        Me.nudHargaEmas1GrZakatNiaga.Value = New Decimal(New Integer() {350000, 0, 0, 0})
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(57, 34)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(155, 13)
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "Harga emas 1 gr 24 karat"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(57, 65)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(238, 13)
        Me.Label52.TabIndex = 8
        Me.Label52.Text = "Nishab zakat (Senilai 85 gr emas murni)"
        '
        'tpResultZakatNiaga
        '
        Me.tpResultZakatNiaga.Location = New System.Drawing.Point(4, 22)
        Me.tpResultZakatNiaga.Name = "tpResultZakatNiaga"
        Me.tpResultZakatNiaga.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResultZakatNiaga.Size = New System.Drawing.Size(900, 548)
        Me.tpResultZakatNiaga.TabIndex = 1
        Me.tpResultZakatNiaga.Text = "Hasil Perhitungan"
        Me.tpResultZakatNiaga.UseVisualStyleBackColor = True
        '
        'CustomPanel36
        '
        Me.CustomPanel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel36.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel36.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel36.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel36.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel36.Location = New System.Drawing.Point(918, 29)
        Me.CustomPanel36.Name = "CustomPanel36"
        Me.CustomPanel36.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel36.TabIndex = 7
        '
        'CustomPanel37
        '
        Me.CustomPanel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel37.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel37.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel37.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel37.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel37.Location = New System.Drawing.Point(0, 29)
        Me.CustomPanel37.Name = "CustomPanel37"
        Me.CustomPanel37.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel37.TabIndex = 6
        '
        'CustomPanel38
        '
        Me.CustomPanel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel38.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel38.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel38.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel38.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel38.Location = New System.Drawing.Point(0, 603)
        Me.CustomPanel38.Name = "CustomPanel38"
        Me.CustomPanel38.Size = New System.Drawing.Size(928, 41)
        Me.CustomPanel38.TabIndex = 5
        '
        'CustomPanel39
        '
        Me.CustomPanel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel39.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel39.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel39.Controls.Add(Me.Label8)
        Me.CustomPanel39.Controls.Add(Me.btToolTipZakatPerniagaan)
        Me.CustomPanel39.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel39.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel39.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel39.Name = "CustomPanel39"
        Me.CustomPanel39.Size = New System.Drawing.Size(928, 29)
        Me.CustomPanel39.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(54, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(444, 14)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "ZAKAT PERNIAGAAN-ZAKAT PERDAGANGAN-ZAKAT PERUSAHAAN"
        '
        'btToolTipZakatPerniagaan
        '
        Me.btToolTipZakatPerniagaan.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatPerniagaan.BackgroundImage = CType(resources.GetObject("btToolTipZakatPerniagaan.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatPerniagaan.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatPerniagaan.Name = "btToolTipZakatPerniagaan"
        Me.btToolTipZakatPerniagaan.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatPerniagaan.TabIndex = 11
        Me.btToolTipZakatPerniagaan.UseVisualStyleBackColor = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.tcZakatPertanian)
        Me.TabPage9.Controls.Add(Me.CustomPanel23)
        Me.TabPage9.Controls.Add(Me.CustomPanel22)
        Me.TabPage9.Controls.Add(Me.CustomPanel21)
        Me.TabPage9.Controls.Add(Me.CustomPanel20)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(928, 644)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Zakat Pertanian"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'tcZakatPertanian
        '
        Me.tcZakatPertanian.Controls.Add(Me.TabPage16)
        Me.tcZakatPertanian.Controls.Add(Me.tpResultZakatPertanian)
        Me.tcZakatPertanian.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcZakatPertanian.Location = New System.Drawing.Point(10, 29)
        Me.tcZakatPertanian.Name = "tcZakatPertanian"
        Me.tcZakatPertanian.SelectedIndex = 0
        Me.tcZakatPertanian.Size = New System.Drawing.Size(908, 574)
        Me.tcZakatPertanian.TabIndex = 5
        '
        'TabPage16
        '
        Me.TabPage16.AutoScroll = True
        Me.TabPage16.Controls.Add(Me.GroupBox15)
        Me.TabPage16.Controls.Add(Me.btHitungZakatPertanian)
        Me.TabPage16.Controls.Add(Me.GroupBox18)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(900, 548)
        Me.TabPage16.TabIndex = 0
        Me.TabPage16.Text = "Input"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.txtHasilPertanianDlmMataUang)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Controls.Add(Me.nudHasilPertanianDlmKg)
        Me.GroupBox15.Controls.Add(Me.rbAirMudah)
        Me.GroupBox15.Controls.Add(Me.rbAirSusah)
        Me.GroupBox15.Location = New System.Drawing.Point(18, 217)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(404, 118)
        Me.GroupBox15.TabIndex = 13
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Hasil Pertanian (Saat Menghasilkan/Panen)"
        '
        'txtHasilPertanianDlmMataUang
        '
        Me.txtHasilPertanianDlmMataUang.BackColor = System.Drawing.SystemColors.Info
        Me.txtHasilPertanianDlmMataUang.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHasilPertanianDlmMataUang.Location = New System.Drawing.Point(236, 37)
        Me.txtHasilPertanianDlmMataUang.Name = "txtHasilPertanianDlmMataUang"
        Me.txtHasilPertanianDlmMataUang.ReadOnly = True
        Me.txtHasilPertanianDlmMataUang.Size = New System.Drawing.Size(155, 21)
        Me.txtHasilPertanianDlmMataUang.TabIndex = 22
        Me.txtHasilPertanianDlmMataUang.Text = "0"
        Me.txtHasilPertanianDlmMataUang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(38, 39)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(116, 13)
        Me.Label61.TabIndex = 19
        Me.Label61.Text = "Jumlah (Dalam kg)"
        '
        'nudHasilPertanianDlmKg
        '
        Me.nudHasilPertanianDlmKg.DecimalPlaces = 2
        Me.nudHasilPertanianDlmKg.Location = New System.Drawing.Point(160, 37)
        Me.nudHasilPertanianDlmKg.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudHasilPertanianDlmKg.Name = "nudHasilPertanianDlmKg"
        Me.nudHasilPertanianDlmKg.Size = New System.Drawing.Size(70, 21)
        Me.nudHasilPertanianDlmKg.TabIndex = 13
        Me.nudHasilPertanianDlmKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHasilPertanianDlmKg.ThousandsSeparator = True
        '
        'rbAirMudah
        '
        Me.rbAirMudah.AutoSize = True
        Me.rbAirMudah.Location = New System.Drawing.Point(181, 87)
        Me.rbAirMudah.Name = "rbAirMudah"
        Me.rbAirMudah.Size = New System.Drawing.Size(129, 17)
        Me.rbAirMudah.TabIndex = 1
        Me.rbAirMudah.Text = "Jika Airnya Mudah"
        Me.rbAirMudah.UseVisualStyleBackColor = True
        '
        'rbAirSusah
        '
        Me.rbAirSusah.AutoSize = True
        Me.rbAirSusah.Checked = True
        Me.rbAirSusah.Location = New System.Drawing.Point(41, 87)
        Me.rbAirSusah.Name = "rbAirSusah"
        Me.rbAirSusah.Size = New System.Drawing.Size(127, 17)
        Me.rbAirSusah.TabIndex = 0
        Me.rbAirSusah.TabStop = True
        Me.rbAirSusah.Text = "Jika Airnya Susah"
        Me.rbAirSusah.UseVisualStyleBackColor = True
        '
        'btHitungZakatPertanian
        '
        Me.btHitungZakatPertanian.Location = New System.Drawing.Point(18, 350)
        Me.btHitungZakatPertanian.Name = "btHitungZakatPertanian"
        Me.btHitungZakatPertanian.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatPertanian.TabIndex = 3
        Me.btHitungZakatPertanian.Text = "&Hitung"
        Me.btHitungZakatPertanian.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtNishabZakatHasilPertanianDlmKg)
        Me.GroupBox18.Controls.Add(Me.Label63)
        Me.GroupBox18.Controls.Add(Me.Label62)
        Me.GroupBox18.Controls.Add(Me.txtNishabZakatPertanian)
        Me.GroupBox18.Controls.Add(Me.Label68)
        Me.GroupBox18.Controls.Add(Me.Label69)
        Me.GroupBox18.Controls.Add(Me.nudHargaBeras1KgZakatPertanian)
        Me.GroupBox18.Controls.Add(Me.nudHargaHasilPertanianPerKg)
        Me.GroupBox18.Controls.Add(Me.btInfoNishabZakatPertanian)
        Me.GroupBox18.Location = New System.Drawing.Point(18, 18)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(404, 180)
        Me.GroupBox18.TabIndex = 10
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Nishab"
        '
        'txtNishabZakatHasilPertanianDlmKg
        '
        Me.txtNishabZakatHasilPertanianDlmKg.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabZakatHasilPertanianDlmKg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabZakatHasilPertanianDlmKg.Location = New System.Drawing.Point(290, 148)
        Me.txtNishabZakatHasilPertanianDlmKg.Name = "txtNishabZakatHasilPertanianDlmKg"
        Me.txtNishabZakatHasilPertanianDlmKg.ReadOnly = True
        Me.txtNishabZakatHasilPertanianDlmKg.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabZakatHasilPertanianDlmKg.TabIndex = 22
        Me.txtNishabZakatHasilPertanianDlmKg.Text = "0"
        Me.txtNishabZakatHasilPertanianDlmKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(111, 132)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(262, 13)
        Me.Label63.TabIndex = 24
        Me.Label63.Text = "Nishab zakat (Untuk Hasil Pertanian Dlm Kg)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(126, 52)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(158, 13)
        Me.Label62.TabIndex = 22
        Me.Label62.Text = "Harga hasil pertanian 1 kg"
        '
        'txtNishabZakatPertanian
        '
        Me.txtNishabZakatPertanian.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabZakatPertanian.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabZakatPertanian.Location = New System.Drawing.Point(290, 108)
        Me.txtNishabZakatPertanian.Name = "txtNishabZakatPertanian"
        Me.txtNishabZakatPertanian.ReadOnly = True
        Me.txtNishabZakatPertanian.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabZakatPertanian.TabIndex = 21
        Me.txtNishabZakatPertanian.Text = "0"
        Me.txtNishabZakatPertanian.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(44, 92)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(329, 13)
        Me.Label68.TabIndex = 20
        Me.Label68.Text = "Nishab zakat (Senilai 750 kg beras atau 1350 kg gabah)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(178, 25)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(106, 13)
        Me.Label69.TabIndex = 18
        Me.Label69.Text = "Harga beras 1 kg"
        '
        'nudHargaBeras1KgZakatPertanian
        '
        Me.nudHargaBeras1KgZakatPertanian.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaBeras1KgZakatPertanian.Location = New System.Drawing.Point(290, 23)
        Me.nudHargaBeras1KgZakatPertanian.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaBeras1KgZakatPertanian.Name = "nudHargaBeras1KgZakatPertanian"
        Me.nudHargaBeras1KgZakatPertanian.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaBeras1KgZakatPertanian.TabIndex = 19
        Me.nudHargaBeras1KgZakatPertanian.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaBeras1KgZakatPertanian.ThousandsSeparator = True
        Me.nudHargaBeras1KgZakatPertanian.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'nudHargaHasilPertanianPerKg
        '
        Me.nudHargaHasilPertanianPerKg.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaHasilPertanianPerKg.Location = New System.Drawing.Point(290, 50)
        Me.nudHargaHasilPertanianPerKg.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaHasilPertanianPerKg.Name = "nudHargaHasilPertanianPerKg"
        Me.nudHargaHasilPertanianPerKg.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaHasilPertanianPerKg.TabIndex = 20
        Me.nudHargaHasilPertanianPerKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaHasilPertanianPerKg.ThousandsSeparator = True
        Me.nudHargaHasilPertanianPerKg.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'btInfoNishabZakatPertanian
        '
        Me.btInfoNishabZakatPertanian.BackColor = System.Drawing.Color.LightYellow
        Me.btInfoNishabZakatPertanian.BackgroundImage = CType(resources.GetObject("btInfoNishabZakatPertanian.BackgroundImage"), System.Drawing.Image)
        Me.btInfoNishabZakatPertanian.Location = New System.Drawing.Point(12, 20)
        Me.btInfoNishabZakatPertanian.Name = "btInfoNishabZakatPertanian"
        Me.btInfoNishabZakatPertanian.Size = New System.Drawing.Size(23, 22)
        Me.btInfoNishabZakatPertanian.TabIndex = 17
        Me.btInfoNishabZakatPertanian.UseVisualStyleBackColor = False
        '
        'tpResultZakatPertanian
        '
        Me.tpResultZakatPertanian.Location = New System.Drawing.Point(4, 22)
        Me.tpResultZakatPertanian.Name = "tpResultZakatPertanian"
        Me.tpResultZakatPertanian.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResultZakatPertanian.Size = New System.Drawing.Size(900, 548)
        Me.tpResultZakatPertanian.TabIndex = 1
        Me.tpResultZakatPertanian.Text = "Hasil Perhitungan"
        Me.tpResultZakatPertanian.UseVisualStyleBackColor = True
        '
        'CustomPanel23
        '
        Me.CustomPanel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel23.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel23.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel23.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel23.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel23.Location = New System.Drawing.Point(918, 29)
        Me.CustomPanel23.Name = "CustomPanel23"
        Me.CustomPanel23.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel23.TabIndex = 4
        '
        'CustomPanel22
        '
        Me.CustomPanel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel22.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel22.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel22.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel22.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel22.Location = New System.Drawing.Point(0, 29)
        Me.CustomPanel22.Name = "CustomPanel22"
        Me.CustomPanel22.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel22.TabIndex = 3
        '
        'CustomPanel21
        '
        Me.CustomPanel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel21.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel21.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel21.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel21.Location = New System.Drawing.Point(0, 603)
        Me.CustomPanel21.Name = "CustomPanel21"
        Me.CustomPanel21.Size = New System.Drawing.Size(928, 41)
        Me.CustomPanel21.TabIndex = 2
        '
        'CustomPanel20
        '
        Me.CustomPanel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel20.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel20.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel20.Controls.Add(Me.Label9)
        Me.CustomPanel20.Controls.Add(Me.btToolTipZakatPertanian)
        Me.CustomPanel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel20.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel20.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel20.Name = "CustomPanel20"
        Me.CustomPanel20.Size = New System.Drawing.Size(928, 29)
        Me.CustomPanel20.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(54, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(132, 14)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "ZAKAT PERTANIAN"
        '
        'btToolTipZakatPertanian
        '
        Me.btToolTipZakatPertanian.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatPertanian.BackgroundImage = CType(resources.GetObject("btToolTipZakatPertanian.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatPertanian.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatPertanian.Name = "btToolTipZakatPertanian"
        Me.btToolTipZakatPertanian.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatPertanian.TabIndex = 11
        Me.btToolTipZakatPertanian.UseVisualStyleBackColor = False
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.rtbZakatTernak)
        Me.TabPage15.Controls.Add(Me.CustomPanel27)
        Me.TabPage15.Controls.Add(Me.CustomPanel26)
        Me.TabPage15.Controls.Add(Me.CustomPanel25)
        Me.TabPage15.Controls.Add(Me.CustomPanel24)
        Me.TabPage15.Location = New System.Drawing.Point(4, 40)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(928, 644)
        Me.TabPage15.TabIndex = 9
        Me.TabPage15.Text = "Zakat Ternak"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'rtbZakatTernak
        '
        Me.rtbZakatTernak.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbZakatTernak.Location = New System.Drawing.Point(10, 29)
        Me.rtbZakatTernak.Name = "rtbZakatTernak"
        Me.rtbZakatTernak.ReadOnly = True
        Me.rtbZakatTernak.Size = New System.Drawing.Size(908, 574)
        Me.rtbZakatTernak.TabIndex = 6
        Me.rtbZakatTernak.Text = ""
        '
        'CustomPanel27
        '
        Me.CustomPanel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel27.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel27.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel27.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel27.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel27.Location = New System.Drawing.Point(918, 29)
        Me.CustomPanel27.Name = "CustomPanel27"
        Me.CustomPanel27.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel27.TabIndex = 5
        '
        'CustomPanel26
        '
        Me.CustomPanel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel26.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel26.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel26.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel26.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel26.Location = New System.Drawing.Point(0, 29)
        Me.CustomPanel26.Name = "CustomPanel26"
        Me.CustomPanel26.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel26.TabIndex = 4
        '
        'CustomPanel25
        '
        Me.CustomPanel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel25.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel25.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel25.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel25.Location = New System.Drawing.Point(0, 603)
        Me.CustomPanel25.Name = "CustomPanel25"
        Me.CustomPanel25.Size = New System.Drawing.Size(928, 41)
        Me.CustomPanel25.TabIndex = 3
        '
        'CustomPanel24
        '
        Me.CustomPanel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel24.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel24.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel24.Controls.Add(Me.Label70)
        Me.CustomPanel24.Controls.Add(Me.btToolTipZakatTernak)
        Me.CustomPanel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel24.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel24.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel24.Name = "CustomPanel24"
        Me.CustomPanel24.Size = New System.Drawing.Size(928, 29)
        Me.CustomPanel24.TabIndex = 2
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(54, 7)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(107, 14)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "ZAKAT TERNAK"
        '
        'btToolTipZakatTernak
        '
        Me.btToolTipZakatTernak.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatTernak.BackgroundImage = CType(resources.GetObject("btToolTipZakatTernak.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatTernak.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatTernak.Name = "btToolTipZakatTernak"
        Me.btToolTipZakatTernak.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatTernak.TabIndex = 11
        Me.btToolTipZakatTernak.UseVisualStyleBackColor = False
        '
        'CustomPanel4
        '
        Me.CustomPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel4.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel4.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel4.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel4.Location = New System.Drawing.Point(946, 10)
        Me.CustomPanel4.Name = "CustomPanel4"
        Me.CustomPanel4.Size = New System.Drawing.Size(10, 688)
        Me.CustomPanel4.TabIndex = 3
        '
        'CustomPanel3
        '
        Me.CustomPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel3.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel3.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel3.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel3.Location = New System.Drawing.Point(0, 10)
        Me.CustomPanel3.Name = "CustomPanel3"
        Me.CustomPanel3.Size = New System.Drawing.Size(10, 688)
        Me.CustomPanel3.TabIndex = 2
        '
        'CustomPanel2
        '
        Me.CustomPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel2.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel2.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel2.Controls.Add(Me.pnLogo)
        Me.CustomPanel2.Controls.Add(Me.btExit)
        Me.CustomPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel2.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel2.Location = New System.Drawing.Point(0, 698)
        Me.CustomPanel2.Name = "CustomPanel2"
        Me.CustomPanel2.Size = New System.Drawing.Size(956, 48)
        Me.CustomPanel2.TabIndex = 1
        '
        'pnLogo
        '
        Me.pnLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnLogo.BackColor = System.Drawing.Color.Transparent
        Me.pnLogo.BackgroundImage = CType(resources.GetObject("pnLogo.BackgroundImage"), System.Drawing.Image)
        Me.pnLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnLogo.Location = New System.Drawing.Point(903, 2)
        Me.pnLogo.Name = "pnLogo"
        Me.pnLogo.Size = New System.Drawing.Size(43, 46)
        Me.pnLogo.TabIndex = 19
        '
        'btExit
        '
        Me.btExit.Location = New System.Drawing.Point(10, 6)
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(75, 36)
        Me.btExit.TabIndex = 2
        Me.btExit.Text = "E&xit"
        Me.btExit.UseVisualStyleBackColor = True
        '
        'CustomPanel1
        '
        Me.CustomPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel1.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel1.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel1.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel1.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel1.Name = "CustomPanel1"
        Me.CustomPanel1.Size = New System.Drawing.Size(956, 10)
        Me.CustomPanel1.TabIndex = 0
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(956, 746)
        Me.Controls.Add(Me.CustomPanel5)
        Me.Controls.Add(Me.CustomPanel4)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Controls.Add(Me.CustomPanel2)
        Me.Controls.Add(Me.CustomPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zakat Application System (ZAKAS) v.1.0.1 - .:. ZALRENEX .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.CustomPanel5.ResumeLayout(False)
        Me.TCMAIN.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.CustomPanel10.ResumeLayout(False)
        Me.tcZakatFitrah.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.gbFidyah.ResumeLayout(False)
        Me.gbFidyah.PerformLayout()
        CType(Me.nudJumlahHari, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbZakatFitrah.ResumeLayout(False)
        Me.gbZakatFitrah.PerformLayout()
        CType(Me.nudJumlahOrang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHargaBerasPerLiter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel7.ResumeLayout(False)
        Me.CustomPanel6.ResumeLayout(False)
        Me.CustomPanel6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.CustomPanel15.ResumeLayout(False)
        Me.tcZakatMaal.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudJumlahLogamMuliaDll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJumlahPerakDlmGr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJumlahEmasDlmGr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbUangSimpanan.ResumeLayout(False)
        Me.gbUangSimpanan.PerformLayout()
        CType(Me.nudJumlahUangSimpananDll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJumlahPiutang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJumlahUangDeposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJumlahUangTabungan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJumlahUangTunai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbNishabZakatMaal.ResumeLayout(False)
        Me.tcNishab.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.nudHargaEmas1Gr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.nudHargaPerak1Gr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel13.ResumeLayout(False)
        Me.CustomPanel14.ResumeLayout(False)
        Me.CustomPanel14.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.CustomPanel44.ResumeLayout(False)
        Me.tcZakatProfesi.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.nudPengeluaranPerBulan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudPendapatanPerBulan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nudHargaBeras1kg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel19.ResumeLayout(False)
        Me.CustomPanel19.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.CustomPanel47.ResumeLayout(False)
        Me.tcZakatInvestasi.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.nudPenghasilanKotor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPenghasilanBersih, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.nudHargaBerasPerKgZakatInvestasi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel31.ResumeLayout(False)
        Me.CustomPanel31.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.CustomPanel48.ResumeLayout(False)
        Me.tcZakatHadiah.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.nudHibahTerduga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHibahTidakTerduga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKomisiProfesi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKomisiPerusahaan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHadiahGaji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.nudTotalMaalZakatHadiah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHargaEmas1GrZakatHadiah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHargaBeras1KgZakatHadiah, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel35.ResumeLayout(False)
        Me.CustomPanel35.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.CustomPanel49.ResumeLayout(False)
        Me.tcZakatNiaga.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.tcNiagaTipePerusahaan.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.nudPiutang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKeuntungan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudModalDiputar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.nudKerugian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHutang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.nudJasaPendapatanBersih, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJasaKekayaan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.nudHargaEmas1GrZakatNiaga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel39.ResumeLayout(False)
        Me.CustomPanel39.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.tcZakatPertanian.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.nudHasilPertanianDlmKg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.nudHargaBeras1KgZakatPertanian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHargaHasilPertanianPerKg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel20.ResumeLayout(False)
        Me.CustomPanel20.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.CustomPanel24.ResumeLayout(False)
        Me.CustomPanel24.PerformLayout()
        Me.CustomPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
