Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.txtJumlahTotalUangSimpanan.Location = New System.Drawing.Point(258, 165)
        Me.txtJumlahTotalUangSimpanan.Name = "txtJumlahTotalUangSimpanan"
        Me.txtJumlahTotalUangSimpanan.ReadOnly = True
        Me.txtJumlahTotalUangSimpanan.Size = New System.Drawing.Size(101, 21)
        Me.txtJumlahTotalUangSimpanan.TabIndex = 20
        Me.txtJumlahTotalUangSimpanan.Text = "0"
        Me.txtJumlahTotalUangSimpanan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudJumlahUangSimpananDll
        '
        Me.nudJumlahUangSimpananDll.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJumlahUangSimpananDll.Location = New System.Drawing.Point(258, 131)
        Me.nudJumlahUangSimpananDll.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJumlahUangSimpananDll.Name = "nudJumlahUangSimpananDll"
        Me.nudJumlahUangSimpananDll.Size = New System.Drawing.Size(101, 21)
        Me.nudJumlahUangSimpananDll.TabIndex = 19
        Me.nudJumlahUangSimpananDll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahUangSimpananDll.ThousandsSeparator = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(17, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(235, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Lain - Lain (Seperti saham, obligasi, dll)"
        '
        'btToolTipZakatUangSimpanan
        '
        Me.btToolTipZakatUangSimpanan.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatUangSimpanan.BackgroundImage = CType(resources.GetObject("btToolTipZakatUangSimpanan.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatUangSimpanan.Location = New System.Drawing.Point(16, 36)
        Me.btToolTipZakatUangSimpanan.Name = "btToolTipZakatUangSimpanan"
        Me.btToolTipZakatUangSimpanan.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatUangSimpanan.TabIndex = 11
        Me.btToolTipZakatUangSimpanan.UseVisualStyleBackColor = False
        '
        'nudJumlahPiutang
        '
        Me.nudJumlahPiutang.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJumlahPiutang.Location = New System.Drawing.Point(258, 104)
        Me.nudJumlahPiutang.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJumlahPiutang.Name = "nudJumlahPiutang"
        Me.nudJumlahPiutang.Size = New System.Drawing.Size(101, 21)
        Me.nudJumlahPiutang.TabIndex = 17
        Me.nudJumlahPiutang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahPiutang.ThousandsSeparator = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(202, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Piutang"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(122, 168)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 13)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Total Uang Simpanan"
        '
        'nudJumlahUangDeposito
        '
        Me.nudJumlahUangDeposito.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJumlahUangDeposito.Location = New System.Drawing.Point(258, 77)
        Me.nudJumlahUangDeposito.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJumlahUangDeposito.Name = "nudJumlahUangDeposito"
        Me.nudJumlahUangDeposito.Size = New System.Drawing.Size(101, 21)
        Me.nudJumlahUangDeposito.TabIndex = 12
        Me.nudJumlahUangDeposito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahUangDeposito.ThousandsSeparator = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(105, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(147, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Uang simpanan deposito"
        '
        'nudJumlahUangTabungan
        '
        Me.nudJumlahUangTabungan.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJumlahUangTabungan.Location = New System.Drawing.Point(258, 50)
        Me.nudJumlahUangTabungan.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJumlahUangTabungan.Name = "nudJumlahUangTabungan"
        Me.nudJumlahUangTabungan.Size = New System.Drawing.Size(101, 21)
        Me.nudJumlahUangTabungan.TabIndex = 10
        Me.nudJumlahUangTabungan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahUangTabungan.ThousandsSeparator = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(159, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Uang tabungan"
        '
        'nudJumlahUangTunai
        '
        Me.nudJumlahUangTunai.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJumlahUangTunai.Location = New System.Drawing.Point(258, 23)
        Me.nudJumlahUangTunai.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJumlahUangTunai.Name = "nudJumlahUangTunai"
        Me.nudJumlahUangTunai.Size = New System.Drawing.Size(101, 21)
        Me.nudJumlahUangTunai.TabIndex = 8
        Me.nudJumlahUangTunai.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahUangTunai.ThousandsSeparator = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(184, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Uang tunai"
        '
        'gbNishabZakatMaal
        '
        Me.gbNishabZakatMaal.Controls.Add(Me.tcNishab)
        Me.gbNishabZakatMaal.Controls.Add(Me.btInfoNishabZakatMaal)
        Me.gbNishabZakatMaal.Location = New System.Drawing.Point(18, 20)
        Me.gbNishabZakatMaal.Name = "gbNishabZakatMaal"
        Me.gbNishabZakatMaal.Size = New System.Drawing.Size(342, 148)
        Me.gbNishabZakatMaal.TabIndex = 9
        Me.gbNishabZakatMaal.TabStop = False
        Me.gbNishabZakatMaal.Text = "Nishab"
        '
        'tcNishab
        '
        Me.tcNishab.Controls.Add(Me.TabPage11)
        Me.tcNishab.Controls.Add(Me.TabPage13)
        Me.tcNishab.Location = New System.Drawing.Point(42, 20)
        Me.tcNishab.Name = "tcNishab"
        Me.tcNishab.SelectedIndex = 0
        Me.tcNishab.Size = New System.Drawing.Size(291, 118)
        Me.tcNishab.TabIndex = 17
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.txtNishabEmas)
        Me.TabPage11.Controls.Add(Me.Label12)
        Me.TabPage11.Controls.Add(Me.nudHargaEmas1Gr)
        Me.TabPage11.Controls.Add(Me.Label13)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(283, 92)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Emas"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'txtNishabEmas
        '
        Me.txtNishabEmas.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabEmas.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabEmas.Location = New System.Drawing.Point(176, 60)
        Me.txtNishabEmas.Name = "txtNishabEmas"
        Me.txtNishabEmas.ReadOnly = True
        Me.txtNishabEmas.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabEmas.TabIndex = 9
        Me.txtNishabEmas.Text = "0"
        Me.txtNishabEmas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Harga emas 1 gr 24 karat"
        '
        'nudHargaEmas1Gr
        '
        Me.nudHargaEmas1Gr.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaEmas1Gr.Location = New System.Drawing.Point(176, 11)
        Me.nudHargaEmas1Gr.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaEmas1Gr.Name = "nudHargaEmas1Gr"
        Me.nudHargaEmas1Gr.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaEmas1Gr.TabIndex = 7
        Me.nudHargaEmas1Gr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaEmas1Gr.ThousandsSeparator = True
        Me.nudHargaEmas1Gr.Value = New Decimal(New Integer() {350000, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(238, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Nishab zakat (Senilai 85 gr emas murni)"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.txtNishabPerak)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.nudHargaPerak1Gr)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(283, 92)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Perak"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'txtNishabPerak
        '
        Me.txtNishabPerak.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabPerak.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabPerak.Location = New System.Drawing.Point(176, 60)
        Me.txtNishabPerak.Name = "txtNishabPerak"
        Me.txtNishabPerak.ReadOnly = True
        Me.txtNishabPerak.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabPerak.TabIndex = 13
        Me.txtNishabPerak.Text = "0"
        Me.txtNishabPerak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(65, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(105, 13)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Harga perak 1 gr"
        '
        'nudHargaPerak1Gr
        '
        Me.nudHargaPerak1Gr.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaPerak1Gr.Location = New System.Drawing.Point(176, 11)
        Me.nudHargaPerak1Gr.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaPerak1Gr.Name = "nudHargaPerak1Gr"
        Me.nudHargaPerak1Gr.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaPerak1Gr.TabIndex = 11
        Me.nudHargaPerak1Gr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaPerak1Gr.ThousandsSeparator = True
        Me.nudHargaPerak1Gr.Value = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(210, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Nishab zakat (Senilai 595 gr perak)"
        '
        'btInfoNishabZakatMaal
        '
        Me.btInfoNishabZakatMaal.BackColor = System.Drawing.Color.LightYellow
        Me.btInfoNishabZakatMaal.BackgroundImage = CType(resources.GetObject("btInfoNishabZakatMaal.BackgroundImage"), System.Drawing.Image)
        Me.btInfoNishabZakatMaal.Location = New System.Drawing.Point(13, 20)
        Me.btInfoNishabZakatMaal.Name = "btInfoNishabZakatMaal"
        Me.btInfoNishabZakatMaal.Size = New System.Drawing.Size(23, 22)
        Me.btInfoNishabZakatMaal.TabIndex = 16
        Me.btInfoNishabZakatMaal.UseVisualStyleBackColor = False
        '
        'tpResultZakatMaal
        '
        Me.tpResultZakatMaal.Location = New System.Drawing.Point(4, 22)
        Me.tpResultZakatMaal.Name = "tpResultZakatMaal"
        Me.tpResultZakatMaal.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResultZakatMaal.Size = New System.Drawing.Size(894, 542)
        Me.tpResultZakatMaal.TabIndex = 1
        Me.tpResultZakatMaal.Text = "Hasil Perhitungan"
        Me.tpResultZakatMaal.UseVisualStyleBackColor = True
        '
        'CustomPanel11
        '
        Me.CustomPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel11.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel11.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel11.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel11.Location = New System.Drawing.Point(915, 32)
        Me.CustomPanel11.Name = "CustomPanel11"
        Me.CustomPanel11.Size = New System.Drawing.Size(10, 568)
        Me.CustomPanel11.TabIndex = 7
        '
        'CustomPanel12
        '
        Me.CustomPanel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel12.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel12.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel12.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel12.Location = New System.Drawing.Point(3, 32)
        Me.CustomPanel12.Name = "CustomPanel12"
        Me.CustomPanel12.Size = New System.Drawing.Size(10, 568)
        Me.CustomPanel12.TabIndex = 6
        '
        'CustomPanel13
        '
        Me.CustomPanel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel13.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel13.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel13.Controls.Add(Me.btHitungZakatMaal)
        Me.CustomPanel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel13.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel13.Location = New System.Drawing.Point(3, 600)
        Me.CustomPanel13.Name = "CustomPanel13"
        Me.CustomPanel13.Size = New System.Drawing.Size(922, 41)
        Me.CustomPanel13.TabIndex = 5
        '
        'btHitungZakatMaal
        '
        Me.btHitungZakatMaal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btHitungZakatMaal.Location = New System.Drawing.Point(755, 3)
        Me.btHitungZakatMaal.Name = "btHitungZakatMaal"
        Me.btHitungZakatMaal.Size = New System.Drawing.Size(157, 36)
        Me.btHitungZakatMaal.TabIndex = 5
        Me.btHitungZakatMaal.Text = "&Hitung Semua Zakat Maal"
        Me.btHitungZakatMaal.UseVisualStyleBackColor = True
        '
        'CustomPanel14
        '
        Me.CustomPanel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel14.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel14.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel14.Controls.Add(Me.Label2)
        Me.CustomPanel14.Controls.Add(Me.btToolTipZakatMaal)
        Me.CustomPanel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel14.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel14.Location = New System.Drawing.Point(3, 3)
        Me.CustomPanel14.Name = "CustomPanel14"
        Me.CustomPanel14.Size = New System.Drawing.Size(922, 29)
        Me.CustomPanel14.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(54, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 14)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "ZAKAT MAAL"
        '
        'btToolTipZakatMaal
        '
        Me.btToolTipZakatMaal.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatMaal.BackgroundImage = CType(resources.GetObject("btToolTipZakatMaal.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatMaal.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatMaal.Name = "btToolTipZakatMaal"
        Me.btToolTipZakatMaal.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatMaal.TabIndex = 11
        Me.btToolTipZakatMaal.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CustomPanel44)
        Me.TabPage3.Controls.Add(Me.CustomPanel16)
        Me.TabPage3.Controls.Add(Me.CustomPanel17)
        Me.TabPage3.Controls.Add(Me.CustomPanel18)
        Me.TabPage3.Controls.Add(Me.CustomPanel19)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(928, 644)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Zakat Profesi/Pendapatan"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CustomPanel44
        '
        Me.CustomPanel44.BackColor = System.Drawing.Color.White
        Me.CustomPanel44.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel44.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel44.Controls.Add(Me.tcZakatProfesi)
        Me.CustomPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel44.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel44.Location = New System.Drawing.Point(10, 29)
        Me.CustomPanel44.Name = "CustomPanel44"
        Me.CustomPanel44.Size = New System.Drawing.Size(908, 574)
        Me.CustomPanel44.TabIndex = 8
        '
        'tcZakatProfesi
        '
        Me.tcZakatProfesi.Controls.Add(Me.TabPage14)
        Me.tcZakatProfesi.Controls.Add(Me.tpResultZakatProfesi)
        Me.tcZakatProfesi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcZakatProfesi.Location = New System.Drawing.Point(0, 0)
        Me.tcZakatProfesi.Name = "tcZakatProfesi"
        Me.tcZakatProfesi.SelectedIndex = 0
        Me.tcZakatProfesi.Size = New System.Drawing.Size(908, 574)
        Me.tcZakatProfesi.TabIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Controls.Add(Me.btHitungZakatProfesi)
        Me.TabPage14.Controls.Add(Me.GroupBox6)
        Me.TabPage14.Controls.Add(Me.GroupBox5)
        Me.TabPage14.Controls.Add(Me.GroupBox4)
        Me.TabPage14.Controls.Add(Me.GroupBox2)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(900, 548)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "Input"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'btHitungZakatProfesi
        '
        Me.btHitungZakatProfesi.Location = New System.Drawing.Point(307, 438)
        Me.btHitungZakatProfesi.Name = "btHitungZakatProfesi"
        Me.btHitungZakatProfesi.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatProfesi.TabIndex = 3
        Me.btHitungZakatProfesi.Text = "&Hitung"
        Me.btHitungZakatProfesi.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lbNishabStatusZakatProfesi)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.txtPendapatanBersihPerTahun)
        Me.GroupBox6.Controls.Add(Me.txtPendapatanBersihPerBulan)
        Me.GroupBox6.Location = New System.Drawing.Point(181, 289)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(315, 132)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Pendapatan Bersih"
        '
        'lbNishabStatusZakatProfesi
        '
        Me.lbNishabStatusZakatProfesi.AutoSize = True
        Me.lbNishabStatusZakatProfesi.ForeColor = System.Drawing.Color.Green
        Me.lbNishabStatusZakatProfesi.Location = New System.Drawing.Point(112, 107)
        Me.lbNishabStatusZakatProfesi.Name = "lbNishabStatusZakatProfesi"
        Me.lbNishabStatusZakatProfesi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbNishabStatusZakatProfesi.Size = New System.Drawing.Size(136, 13)
        Me.lbNishabStatusZakatProfesi.TabIndex = 26
        Me.lbNishabStatusZakatProfesi.Text = "Belum melebihi nishab"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(38, 67)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(175, 13)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "Pendapatan Bersih Per Tahun"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(35, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(173, 13)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "Pendapatan Bersih Per Bulan"
        '
        'txtPendapatanBersihPerTahun
        '
        Me.txtPendapatanBersihPerTahun.BackColor = System.Drawing.SystemColors.Info
        Me.txtPendapatanBersihPerTahun.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendapatanBersihPerTahun.Location = New System.Drawing.Point(112, 83)
        Me.txtPendapatanBersihPerTahun.Name = "txtPendapatanBersihPerTahun"
        Me.txtPendapatanBersihPerTahun.ReadOnly = True
        Me.txtPendapatanBersihPerTahun.Size = New System.Drawing.Size(149, 21)
        Me.txtPendapatanBersihPerTahun.TabIndex = 23
        Me.txtPendapatanBersihPerTahun.Text = "0"
        Me.txtPendapatanBersihPerTahun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPendapatanBersihPerBulan
        '
        Me.txtPendapatanBersihPerBulan.BackColor = System.Drawing.SystemColors.Info
        Me.txtPendapatanBersihPerBulan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendapatanBersihPerBulan.Location = New System.Drawing.Point(112, 37)
        Me.txtPendapatanBersihPerBulan.Name = "txtPendapatanBersihPerBulan"
        Me.txtPendapatanBersihPerBulan.ReadOnly = True
        Me.txtPendapatanBersihPerBulan.Size = New System.Drawing.Size(149, 21)
        Me.txtPendapatanBersihPerBulan.TabIndex = 22
        Me.txtPendapatanBersihPerBulan.Text = "0"
        Me.txtPendapatanBersihPerBulan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.txtPengeluaranPerTahun)
        Me.GroupBox5.Controls.Add(Me.nudPengeluaranPerBulan)
        Me.GroupBox5.Location = New System.Drawing.Point(362, 147)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(315, 125)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pengeluaran Per Bulan"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(50, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(137, 13)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Pengeluaran Per Bulan"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(50, 77)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(139, 13)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "Pengeluaran Per Tahun"
        '
        'txtPengeluaranPerTahun
        '
        Me.txtPengeluaranPerTahun.BackColor = System.Drawing.SystemColors.Info
        Me.txtPengeluaranPerTahun.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPengeluaranPerTahun.Location = New System.Drawing.Point(111, 93)
        Me.txtPengeluaranPerTahun.Name = "txtPengeluaranPerTahun"
        Me.txtPengeluaranPerTahun.ReadOnly = True
        Me.txtPengeluaranPerTahun.Size = New System.Drawing.Size(149, 21)
        Me.txtPengeluaranPerTahun.TabIndex = 29
        Me.txtPengeluaranPerTahun.Text = "0"
        Me.txtPengeluaranPerTahun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudPengeluaranPerBulan
        '
        Me.nudPengeluaranPerBulan.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudPengeluaranPerBulan.Location = New System.Drawing.Point(111, 43)
        Me.nudPengeluaranPerBulan.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudPengeluaranPerBulan.Name = "nudPengeluaranPerBulan"
        Me.nudPengeluaranPerBulan.Size = New System.Drawing.Size(149, 21)
        Me.nudPengeluaranPerBulan.TabIndex = 28
        Me.nudPengeluaranPerBulan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPengeluaranPerBulan.ThousandsSeparator = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.txtPendapatanPerTahun)
        Me.GroupBox4.Controls.Add(Me.nudPendapatanPerBulan)
        Me.GroupBox4.Location = New System.Drawing.Point(18, 147)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(324, 125)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Penghasilan / Gaji per Bulan"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(55, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(133, 13)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "Pendapatan Per Bulan"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(55, 77)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(135, 13)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Pendapatan Per Tahun"
        '
        'txtPendapatanPerTahun
        '
        Me.txtPendapatanPerTahun.BackColor = System.Drawing.SystemColors.Info
        Me.txtPendapatanPerTahun.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendapatanPerTahun.Location = New System.Drawing.Point(116, 93)
        Me.txtPendapatanPerTahun.Name = "txtPendapatanPerTahun"
        Me.txtPendapatanPerTahun.ReadOnly = True
        Me.txtPendapatanPerTahun.Size = New System.Drawing.Size(149, 21)
        Me.txtPendapatanPerTahun.TabIndex = 25
        Me.txtPendapatanPerTahun.Text = "0"
        Me.txtPendapatanPerTahun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudPendapatanPerBulan
        '
        Me.nudPendapatanPerBulan.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudPendapatanPerBulan.Location = New System.Drawing.Point(116, 43)
        Me.nudPendapatanPerBulan.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudPendapatanPerBulan.Name = "nudPendapatanPerBulan"
        Me.nudPendapatanPerBulan.Size = New System.Drawing.Size(149, 21)
        Me.nudPendapatanPerBulan.TabIndex = 12
        Me.nudPendapatanPerBulan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPendapatanPerBulan.ThousandsSeparator = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtNishabZakatProfesi)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.nudHargaBeras1kg)
        Me.GroupBox2.Controls.Add(Me.btInfoNishabZakatProfesi)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(324, 105)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nishab"
        '
        'txtNishabZakatProfesi
        '
        Me.txtNishabZakatProfesi.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabZakatProfesi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabZakatProfesi.Location = New System.Drawing.Point(208, 73)
        Me.txtNishabZakatProfesi.Name = "txtNishabZakatProfesi"
        Me.txtNishabZakatProfesi.ReadOnly = True
        Me.txtNishabZakatProfesi.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabZakatProfesi.TabIndex = 21
        Me.txtNishabZakatProfesi.Text = "0"
        Me.txtNishabZakatProfesi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(211, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Nishab zakat (Senilai 520 kg beras)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(96, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Harga beras 1 kg"
        '
        'nudHargaBeras1kg
        '
        Me.nudHargaBeras1kg.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaBeras1kg.Location = New System.Drawing.Point(208, 23)
        Me.nudHargaBeras1kg.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaBeras1kg.Name = "nudHargaBeras1kg"
        Me.nudHargaBeras1kg.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaBeras1kg.TabIndex = 19
        Me.nudHargaBeras1kg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaBeras1kg.ThousandsSeparator = True
        Me.nudHargaBeras1kg.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'btInfoNishabZakatProfesi
        '
        Me.btInfoNishabZakatProfesi.BackColor = System.Drawing.Color.LightYellow
        Me.btInfoNishabZakatProfesi.BackgroundImage = CType(resources.GetObject("btInfoNishabZakatProfesi.BackgroundImage"), System.Drawing.Image)
        Me.btInfoNishabZakatProfesi.Location = New System.Drawing.Point(12, 20)
        Me.btInfoNishabZakatProfesi.Name = "btInfoNishabZakatProfesi"
        Me.btInfoNishabZakatProfesi.Size = New System.Drawing.Size(23, 22)
        Me.btInfoNishabZakatProfesi.TabIndex = 17
        Me.btInfoNishabZakatProfesi.UseVisualStyleBackColor = False
        '
        'tpResultZakatProfesi
        '
        Me.tpResultZakatProfesi.Location = New System.Drawing.Point(4, 22)
        Me.tpResultZakatProfesi.Name = "tpResultZakatProfesi"
        Me.tpResultZakatProfesi.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResultZakatProfesi.Size = New System.Drawing.Size(900, 548)
        Me.tpResultZakatProfesi.TabIndex = 1
        Me.tpResultZakatProfesi.Text = "Hasil Perhitungan"
        Me.tpResultZakatProfesi.UseVisualStyleBackColor = True
        '
        'CustomPanel16
        '
        Me.CustomPanel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel16.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel16.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel16.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel16.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel16.Location = New System.Drawing.Point(918, 29)
        Me.CustomPanel16.Name = "CustomPanel16"
        Me.CustomPanel16.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel16.TabIndex = 7
        '
        'CustomPanel17
        '
        Me.CustomPanel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel17.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel17.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel17.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel17.Location = New System.Drawing.Point(0, 29)
        Me.CustomPanel17.Name = "CustomPanel17"
        Me.CustomPanel17.Size = New System.Drawing.Size(10, 574)
        Me.CustomPanel17.TabIndex = 6
        '
        'CustomPanel18
        '
        Me.CustomPanel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel18.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel18.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel18.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel18.Location = New System.Drawing.Point(0, 603)
        Me.CustomPanel18.Name = "CustomPanel18"
        Me.CustomPanel18.Size = New System.Drawing.Size(928, 41)
        Me.CustomPanel18.TabIndex = 5
        '
        'CustomPanel19
        '
        Me.CustomPanel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel19.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel19.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel19.Controls.Add(Me.Label3)
        Me.CustomPanel19.Controls.Add(Me.btToolTipZakatProfesi)
        Me.CustomPanel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel19.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel19.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel19.Name = "CustomPanel19"
        Me.CustomPanel19.Size = New System.Drawing.Size(928, 29)
        Me.CustomPanel19.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(54, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(213, 14)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "ZAKAT PROFESI/PENDAPATAN"
        '
        'btToolTipZakatProfesi
        '
        Me.btToolTipZakatProfesi.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatProfesi.BackgroundImage = CType(resources.GetObject("btToolTipZakatProfesi.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatProfesi.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatProfesi.Name = "btToolTipZakatProfesi"
        Me.btToolTipZakatProfesi.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatProfesi.TabIndex = 11
        Me.btToolTipZakatProfesi.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.CustomPanel47)
        Me.TabPage6.Controls.Add(Me.CustomPanel28)
        Me.TabPage6.Controls.Add(Me.CustomPanel29)
        Me.TabPage6.Controls.Add(Me.CustomPanel30)
        Me.TabPage6.Controls.Add(Me.CustomPanel31)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(928, 644)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Zakat Investasi"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'CustomPanel47
        '
        Me.CustomPanel47.BackColor = System.Drawing.Color.White
        Me.CustomPanel47.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel47.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel47.Controls.Add(Me.tcZakatInvestasi)
        Me.CustomPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel47.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel47.Location = New System.Drawing.Point(10, 29)
        Me.CustomPanel47.Name = "CustomPanel47"
        Me.CustomPanel47.Size = New System.Drawing.Size(908, 574)
        Me.CustomPanel47.TabIndex = 8
        '
        'tcZakatInvestasi
        '
        Me.tcZakatInvestasi.Controls.Add(Me.TabPage20)
        Me.tcZakatInvestasi.Controls.Add(Me.tpResultZakatInvestasi)
        Me.tcZakatInvestasi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcZakatInvestasi.Location = New System.Drawing.Point(0, 0)
        Me.tcZakatInvestasi.Name = "tcZakatInvestasi"
        Me.tcZakatInvestasi.SelectedIndex = 0
        Me.tcZakatInvestasi.Size = New System.Drawing.Size(908, 574)
        Me.tcZakatInvestasi.TabIndex = 0
        '
        'TabPage20
        '
        Me.TabPage20.AutoScroll = True
        Me.TabPage20.Controls.Add(Me.btHitungZakatInvestasi)
        Me.TabPage20.Controls.Add(Me.GroupBox8)
        Me.TabPage20.Controls.Add(Me.GroupBox7)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(900, 548)
        Me.TabPage20.TabIndex = 0
        Me.TabPage20.Text = "Input"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'btHitungZakatInvestasi
        '
        Me.btHitungZakatInvestasi.Location = New System.Drawing.Point(270, 277)
        Me.btHitungZakatInvestasi.Name = "btHitungZakatInvestasi"
        Me.btHitungZakatInvestasi.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatInvestasi.TabIndex = 3
        Me.btHitungZakatInvestasi.Text = "&Hitung"
        Me.btHitungZakatInvestasi.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.nudPenghasilanKotor)
        Me.GroupBox8.Controls.Add(Me.nudPenghasilanBersih)
        Me.GroupBox8.Controls.Add(Me.rbPenghasilanKotor)
        Me.GroupBox8.Controls.Add(Me.rbPenghasilanBersih)
        Me.GroupBox8.Location = New System.Drawing.Point(20, 153)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(325, 105)
        Me.GroupBox8.TabIndex = 12
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Penghasilan (Saat Menghasilkan)"
        '
        'nudPenghasilanKotor
        '
        Me.nudPenghasilanKotor.Enabled = False
        Me.nudPenghasilanKotor.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudPenghasilanKotor.Location = New System.Drawing.Point(160, 64)
        Me.nudPenghasilanKotor.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudPenghasilanKotor.Name = "nudPenghasilanKotor"
        Me.nudPenghasilanKotor.Size = New System.Drawing.Size(149, 21)
        Me.nudPenghasilanKotor.TabIndex = 14
        Me.nudPenghasilanKotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPenghasilanKotor.ThousandsSeparator = True
        '
        'nudPenghasilanBersih
        '
        Me.nudPenghasilanBersih.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudPenghasilanBersih.Location = New System.Drawing.Point(160, 31)
        Me.nudPenghasilanBersih.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudPenghasilanBersih.Name = "nudPenghasilanBersih"
        Me.nudPenghasilanBersih.Size = New System.Drawing.Size(149, 21)
        Me.nudPenghasilanBersih.TabIndex = 13
        Me.nudPenghasilanBersih.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPenghasilanBersih.ThousandsSeparator = True
        '
        'rbPenghasilanKotor
        '
        Me.rbPenghasilanKotor.AutoSize = True
        Me.rbPenghasilanKotor.Location = New System.Drawing.Point(23, 64)
        Me.rbPenghasilanKotor.Name = "rbPenghasilanKotor"
        Me.rbPenghasilanKotor.Size = New System.Drawing.Size(128, 17)
        Me.rbPenghasilanKotor.TabIndex = 1
        Me.rbPenghasilanKotor.Text = "Penghasilan Kotor"
        Me.rbPenghasilanKotor.UseVisualStyleBackColor = True
        '
        'rbPenghasilanBersih
        '
        Me.rbPenghasilanBersih.AutoSize = True
        Me.rbPenghasilanBersih.Checked = True
        Me.rbPenghasilanBersih.Location = New System.Drawing.Point(23, 31)
        Me.rbPenghasilanBersih.Name = "rbPenghasilanBersih"
        Me.rbPenghasilanBersih.Size = New System.Drawing.Size(133, 17)
        Me.rbPenghasilanBersih.TabIndex = 0
        Me.rbPenghasilanBersih.TabStop = True
        Me.rbPenghasilanBersih.Text = "Penghasilan Bersih"
        Me.rbPenghasilanBersih.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtNishabZakatInvestasi)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.nudHargaBerasPerKgZakatInvestasi)
        Me.GroupBox7.Controls.Add(Me.btInfoNishabZakatInvestasi)
        Me.GroupBox7.Location = New System.Drawing.Point(20, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(325, 105)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Nishab"
        '
        'txtNishabZakatInvestasi
        '
        Me.txtNishabZakatInvestasi.BackColor = System.Drawing.SystemColors.Info
        Me.txtNishabZakatInvestasi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNishabZakatInvestasi.Location = New System.Drawing.Point(208, 73)
        Me.txtNishabZakatInvestasi.Name = "txtNishabZakatInvestasi"
        Me.txtNishabZakatInvestasi.ReadOnly = True
        Me.txtNishabZakatInvestasi.Size = New System.Drawing.Size(101, 21)
        Me.txtNishabZakatInvestasi.TabIndex = 21
        Me.txtNishabZakatInvestasi.Text = "0"
        Me.txtNishabZakatInvestasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(44, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(211, 13)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Nishab zakat (Senilai 750 kg beras)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(96, 25)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(106, 13)
        Me.Label36.TabIndex = 18
        Me.Label36.Text = "Harga beras 1 kg"
        '
        'nudHargaBerasPerKgZakatInvestasi
        '
        Me.nudHargaBerasPerKgZakatInvestasi.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaBerasPerKgZakatInvestasi.Location = New System.Drawing.Point(208, 23)
        Me.nudHargaBerasPerKgZakatInvestasi.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaBerasPerKgZakatInvestasi.Name = "nudHargaBerasPerKgZakatInvestasi"
        Me.nudHargaBerasPerKgZakatInvestasi.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaBerasPerKgZakatInvestasi.TabIndex = 19
        Me.nudHargaBerasPerKgZakatInvestasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaBerasPerKgZakatInvestasi.ThousandsSeparator = True
        Me.nudHargaBerasPerKgZakatInvestasi.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'btInfoNishabZakatInvestasi
        '
        Me.btInfoNishabZakatInvestasi.BackColor = System.Drawing.Color.LightYellow
        Me.btInfoNishabZakatInvestasi.BackgroundImage = CType(resources.GetObject("btInfoNishabZakatInvestasi.BackgroundImage"), System.Drawing.Image)
        Me.btInfoNishabZakatInvestasi.Location = New System.Drawing.Point(12, 20)

    End Sub

End Class
