Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.CustomPanel5 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.TCMAIN = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.CustomPanel10 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.tcZakatFitrah = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.gbFidyah = New System.Windows.Forms.GroupBox
        Me.nudJumlahHari = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.bHitungFidyah = New System.Windows.Forms.Button
        Me.gbZakatFitrah = New System.Windows.Forms.GroupBox
        Me.btHitungZakatFitrah = New System.Windows.Forms.Button
        Me.nudJumlahOrang = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.nudHargaBerasPerLiter = New System.Windows.Forms.NumericUpDown
        Me.tpResultZakatFitrahFidyah = New System.Windows.Forms.TabPage
        Me.CustomPanel9 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel8 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel7 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.btHitungZakatFitrahDanFidyah = New System.Windows.Forms.Button
        Me.CustomPanel6 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.btToolTipZakatFitrah = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CustomPanel15 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.tcZakatMaal = New System.Windows.Forms.TabControl
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.lbNishabStatusZakatMaal = New System.Windows.Forms.Label
        Me.txtTotalHarta = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btHitungZakatLogamMulia = New System.Windows.Forms.Button
        Me.txtJumlahPerakDlmMataUang = New System.Windows.Forms.TextBox
        Me.txtJumlahEmasDlmMataUang = New System.Windows.Forms.TextBox
        Me.txtJumlahTotalLogamMulia = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.nudJumlahLogamMuliaDll = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.nudJumlahPerakDlmGr = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.nudJumlahEmasDlmGr = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.btToolTipZakatEmasPerak = New System.Windows.Forms.Button
        Me.gbUangSimpanan = New System.Windows.Forms.GroupBox
        Me.btHitungZakatUangSimpanan = New System.Windows.Forms.Button
        Me.txtJumlahTotalUangSimpanan = New System.Windows.Forms.TextBox
        Me.nudJumlahUangSimpananDll = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.btToolTipZakatUangSimpanan = New System.Windows.Forms.Button
        Me.nudJumlahPiutang = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.nudJumlahUangDeposito = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.nudJumlahUangTabungan = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.nudJumlahUangTunai = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.gbNishabZakatMaal = New System.Windows.Forms.GroupBox
        Me.tcNishab = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.txtNishabEmas = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.nudHargaEmas1Gr = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.txtNishabPerak = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.nudHargaPerak1Gr = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.btInfoNishabZakatMaal = New System.Windows.Forms.Button
        Me.tpResultZakatMaal = New System.Windows.Forms.TabPage
        Me.CustomPanel11 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel12 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel13 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.btHitungZakatMaal = New System.Windows.Forms.Button
        Me.CustomPanel14 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btToolTipZakatMaal = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.CustomPanel44 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.tcZakatProfesi = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.btHitungZakatProfesi = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lbNishabStatusZakatProfesi = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtPendapatanBersihPerTahun = New System.Windows.Forms.TextBox
        Me.txtPendapatanBersihPerBulan = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtPengeluaranPerTahun = New System.Windows.Forms.TextBox
        Me.nudPengeluaranPerBulan = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtPendapatanPerTahun = New System.Windows.Forms.TextBox
        Me.nudPendapatanPerBulan = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtNishabZakatProfesi = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.nudHargaBeras1kg = New System.Windows.Forms.NumericUpDown
        Me.btInfoNishabZakatProfesi = New System.Windows.Forms.Button
        Me.tpResultZakatProfesi = New System.Windows.Forms.TabPage
        Me.CustomPanel16 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel17 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel18 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel19 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.btToolTipZakatProfesi = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.CustomPanel47 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.tcZakatInvestasi = New System.Windows.Forms.TabControl
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.btHitungZakatInvestasi = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.nudPenghasilanKotor = New System.Windows.Forms.NumericUpDown
        Me.nudPenghasilanBersih = New System.Windows.Forms.NumericUpDown
        Me.rbPenghasilanKotor = New System.Windows.Forms.RadioButton
        Me.rbPenghasilanBersih = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtNishabZakatInvestasi = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.nudHargaBerasPerKgZakatInvestasi = New System.Windows.Forms.NumericUpDown
        Me.btInfoNishabZakatInvestasi = New System.Windows.Forms.Button
        Me.tpResultZakatInvestasi = New System.Windows.Forms.TabPage
        Me.CustomPanel28 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel29 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel30 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel31 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.btToolTipZakatInvestasi = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.CustomPanel48 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.tcZakatHadiah = New System.Windows.Forms.TabControl
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.btHitungZakatHadiah = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.nudHibahTerduga = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.nudHibahTidakTerduga = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.nudKomisiProfesi = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.nudKomisiPerusahaan = New System.Windows.Forms.NumericUpDown
        Me.nudHadiahGaji = New System.Windows.Forms.NumericUpDown
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.nudTotalMaalZakatHadiah = New System.Windows.Forms.NumericUpDown
        Me.txtNishabEmasZakatHadiah = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.nudHargaEmas1GrZakatHadiah = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtNishabZakatHadiah2 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtNishabZakatHadiah1 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.nudHargaBeras1KgZakatHadiah = New System.Windows.Forms.NumericUpDown
        Me.btInfoNishabZakatHadiah = New System.Windows.Forms.Button
        Me.tpResultZakatHadiah = New System.Windows.Forms.TabPage
        Me.CustomPanel32 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel33 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel34 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel35 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label7 = New System.Windows.Forms.Label
        Me.btToolTipZakatHadiah = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.CustomPanel49 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.tcZakatNiaga = New System.Windows.Forms.TabControl
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.btHitungZakatNiaga = New System.Windows.Forms.Button
        Me.tcNiagaTipePerusahaan = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lbStatusNishabZakatNiaga = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.nudPiutang = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.nudKeuntungan = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtTotalKekayaan = New System.Windows.Forms.TextBox
        Me.nudModalDiputar = New System.Windows.Forms.NumericUpDown
        Me.txtTotalKekayaanBersih = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.nudKerugian = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.nudHutang = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtTotalKerugian = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.nudJasaPendapatanBersih = New System.Windows.Forms.NumericUpDown
        Me.nudJasaKekayaan = New System.Windows.Forms.NumericUpDown
        Me.rbJasaPendapatanBersih = New System.Windows.Forms.RadioButton
        Me.rbJasaKekayaan = New System.Windows.Forms.RadioButton
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.txtNishabEmasZakatNiaga = New System.Windows.Forms.TextBox
        Me.btInfoNishabZakatNiaga = New System.Windows.Forms.Button
        Me.nudHargaEmas1GrZakatNiaga = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.tpResultZakatNiaga = New System.Windows.Forms.TabPage
        Me.CustomPanel36 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel37 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel38 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel39 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label8 = New System.Windows.Forms.Label
        Me.btToolTipZakatPerniagaan = New System.Windows.Forms.Button
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.tcZakatPertanian = New System.Windows.Forms.TabControl
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.txtHasilPertanianDlmMataUang = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.nudHasilPertanianDlmKg = New System.Windows.Forms.NumericUpDown
        Me.rbAirMudah = New System.Windows.Forms.RadioButton
        Me.rbAirSusah = New System.Windows.Forms.RadioButton
        Me.btHitungZakatPertanian = New System.Windows.Forms.Button
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.txtNishabZakatHasilPertanianDlmKg = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtNishabZakatPertanian = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.nudHargaBeras1KgZakatPertanian = New System.Windows.Forms.NumericUpDown
        Me.nudHargaHasilPertanianPerKg = New System.Windows.Forms.NumericUpDown
        Me.btInfoNishabZakatPertanian = New System.Windows.Forms.Button
        Me.tpResultZakatPertanian = New System.Windows.Forms.TabPage
        Me.CustomPanel23 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel22 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel21 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel20 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.btToolTipZakatPertanian = New System.Windows.Forms.Button
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.rtbZakatTernak = New System.Windows.Forms.RichTextBox
        Me.CustomPanel27 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel26 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel25 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel24 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.Label70 = New System.Windows.Forms.Label
        Me.btToolTipZakatTernak = New System.Windows.Forms.Button
        Me.CustomPanel4 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel3 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel2 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.pnLogo = New System.Windows.Forms.Panel
        Me.btExit = New System.Windows.Forms.Button
        Me.CustomPanel1 = New Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel
        Me.CustomPanel5.SuspendLayout()
        Me.TCMAIN.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.CustomPanel10.SuspendLayout()
        Me.tcZakatFitrah.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.gbFidyah.SuspendLayout()
        CType(Me.nudJumlahHari, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbZakatFitrah.SuspendLayout()
        CType(Me.nudJumlahOrang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHargaBerasPerLiter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel7.SuspendLayout()
        Me.CustomPanel6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.CustomPanel15.SuspendLayout()
        Me.tcZakatMaal.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudJumlahLogamMuliaDll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJumlahPerakDlmGr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJumlahEmasDlmGr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbUangSimpanan.SuspendLayout()
        CType(Me.nudJumlahUangSimpananDll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJumlahPiutang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJumlahUangDeposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJumlahUangTabungan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJumlahUangTunai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNishabZakatMaal.SuspendLayout()
        Me.tcNishab.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.nudHargaEmas1Gr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.nudHargaPerak1Gr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel13.SuspendLayout()
        Me.CustomPanel14.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.CustomPanel44.SuspendLayout()
        Me.tcZakatProfesi.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.nudPengeluaranPerBulan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudPendapatanPerBulan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nudHargaBeras1kg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel19.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.CustomPanel47.SuspendLayout()
        Me.tcZakatInvestasi.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.nudPenghasilanKotor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPenghasilanBersih, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.nudHargaBerasPerKgZakatInvestasi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel31.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.CustomPanel48.SuspendLayout()
        Me.tcZakatHadiah.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.nudHibahTerduga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHibahTidakTerduga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKomisiProfesi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKomisiPerusahaan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHadiahGaji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.nudTotalMaalZakatHadiah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHargaEmas1GrZakatHadiah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHargaBeras1KgZakatHadiah, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel35.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.CustomPanel49.SuspendLayout()
        Me.tcZakatNiaga.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.tcNiagaTipePerusahaan.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.nudPiutang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKeuntungan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudModalDiputar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.nudKerugian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHutang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.nudJasaPendapatanBersih, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJasaKekayaan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.nudHargaEmas1GrZakatNiaga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel39.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.tcZakatPertanian.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.nudHasilPertanianDlmKg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.nudHargaBeras1KgZakatPertanian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHargaHasilPertanianPerKg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel20.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.CustomPanel24.SuspendLayout()
        Me.CustomPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CustomPanel5
        '
        Me.CustomPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel5.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel5.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel5.Controls.Add(Me.TCMAIN)
        Me.CustomPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel5.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel5.Location = New System.Drawing.Point(10, 10)
        Me.CustomPanel5.Name = "CustomPanel5"
        Me.CustomPanel5.Size = New System.Drawing.Size(936, 688)
        Me.CustomPanel5.TabIndex = 4
        '
        'TCMAIN
        '
        Me.TCMAIN.Controls.Add(Me.TabPage1)
        Me.TCMAIN.Controls.Add(Me.TabPage2)
        Me.TCMAIN.Controls.Add(Me.TabPage3)
        Me.TCMAIN.Controls.Add(Me.TabPage6)
        Me.TCMAIN.Controls.Add(Me.TabPage7)
        Me.TCMAIN.Controls.Add(Me.TabPage8)
        Me.TCMAIN.Controls.Add(Me.TabPage9)
        Me.TCMAIN.Controls.Add(Me.TabPage15)
        Me.TCMAIN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCMAIN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCMAIN.Location = New System.Drawing.Point(0, 0)
        Me.TCMAIN.Multiline = True
        Me.TCMAIN.Name = "TCMAIN"
        Me.TCMAIN.SelectedIndex = 0
        Me.TCMAIN.Size = New System.Drawing.Size(936, 688)
        Me.TCMAIN.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CustomPanel10)
        Me.TabPage1.Controls.Add(Me.CustomPanel9)
        Me.TabPage1.Controls.Add(Me.CustomPanel8)
        Me.TabPage1.Controls.Add(Me.CustomPanel7)
        Me.TabPage1.Controls.Add(Me.CustomPanel6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(928, 644)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Zakat Fitrah/Fidyah"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CustomPanel10
        '
        Me.CustomPanel10.BackColor = System.Drawing.Color.White
        Me.CustomPanel10.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel10.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel10.Controls.Add(Me.tcZakatFitrah)
        Me.CustomPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel10.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel10.Location = New System.Drawing.Point(13, 32)
        Me.CustomPanel10.Name = "CustomPanel10"
        Me.CustomPanel10.Size = New System.Drawing.Size(902, 568)
        Me.CustomPanel10.TabIndex = 4
        '
        'tcZakatFitrah
        '
        Me.tcZakatFitrah.Controls.Add(Me.TabPage10)
        Me.tcZakatFitrah.Controls.Add(Me.tpResultZakatFitrahFidyah)
        Me.tcZakatFitrah.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcZakatFitrah.Location = New System.Drawing.Point(0, 0)
        Me.tcZakatFitrah.Name = "tcZakatFitrah"
        Me.tcZakatFitrah.SelectedIndex = 0
        Me.tcZakatFitrah.Size = New System.Drawing.Size(902, 568)
        Me.tcZakatFitrah.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Controls.Add(Me.Label10)
        Me.TabPage10.Controls.Add(Me.gbFidyah)
        Me.TabPage10.Controls.Add(Me.gbZakatFitrah)
        Me.TabPage10.Controls.Add(Me.nudHargaBerasPerLiter)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(894, 542)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Input"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(190, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Harga beras di pasaran per liter"
        '
        'gbFidyah
        '
        Me.gbFidyah.Controls.Add(Me.nudJumlahHari)
        Me.gbFidyah.Controls.Add(Me.Label14)
        Me.gbFidyah.Controls.Add(Me.bHitungFidyah)
        Me.gbFidyah.Location = New System.Drawing.Point(280, 57)
        Me.gbFidyah.Name = "gbFidyah"
        Me.gbFidyah.Size = New System.Drawing.Size(239, 109)
        Me.gbFidyah.TabIndex = 5
        Me.gbFidyah.TabStop = False
        Me.gbFidyah.Text = "Fidyah (Untuk satu orang)"
        '
        'nudJumlahHari
        '
        Me.nudJumlahHari.Location = New System.Drawing.Point(186, 22)
        Me.nudJumlahHari.Name = "nudJumlahHari"
        Me.nudJumlahHari.Size = New System.Drawing.Size(39, 21)
        Me.nudJumlahHari.TabIndex = 5
        Me.nudJumlahHari.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahHari.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(165, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Banyak hari tidak berpuasa"
        '
        'bHitungFidyah
        '
        Me.bHitungFidyah.Location = New System.Drawing.Point(150, 58)
        Me.bHitungFidyah.Name = "bHitungFidyah"
        Me.bHitungFidyah.Size = New System.Drawing.Size(75, 36)
        Me.bHitungFidyah.TabIndex = 3
        Me.bHitungFidyah.Text = "&Hitung"
        Me.bHitungFidyah.UseVisualStyleBackColor = True
        '
        'gbZakatFitrah
        '
        Me.gbZakatFitrah.Controls.Add(Me.btHitungZakatFitrah)
        Me.gbZakatFitrah.Controls.Add(Me.nudJumlahOrang)
        Me.gbZakatFitrah.Controls.Add(Me.Label11)
        Me.gbZakatFitrah.Location = New System.Drawing.Point(18, 57)
        Me.gbZakatFitrah.Name = "gbZakatFitrah"
        Me.gbZakatFitrah.Size = New System.Drawing.Size(239, 109)
        Me.gbZakatFitrah.TabIndex = 4
        Me.gbZakatFitrah.TabStop = False
        Me.gbZakatFitrah.Text = "Fitrah"
        '
        'btHitungZakatFitrah
        '
        Me.btHitungZakatFitrah.Location = New System.Drawing.Point(150, 58)
        Me.btHitungZakatFitrah.Name = "btHitungZakatFitrah"
        Me.btHitungZakatFitrah.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatFitrah.TabIndex = 3
        Me.btHitungZakatFitrah.Text = "&Hitung"
        Me.btHitungZakatFitrah.UseVisualStyleBackColor = True
        '
        'nudJumlahOrang
        '
        Me.nudJumlahOrang.Location = New System.Drawing.Point(181, 22)
        Me.nudJumlahOrang.Name = "nudJumlahOrang"
        Me.nudJumlahOrang.Size = New System.Drawing.Size(39, 21)
        Me.nudJumlahOrang.TabIndex = 3
        Me.nudJumlahOrang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahOrang.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(22, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Jumlah orang wajib zakat"
        '
        'nudHargaBerasPerLiter
        '
        Me.nudHargaBerasPerLiter.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudHargaBerasPerLiter.Location = New System.Drawing.Point(211, 18)
        Me.nudHargaBerasPerLiter.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudHargaBerasPerLiter.Name = "nudHargaBerasPerLiter"
        Me.nudHargaBerasPerLiter.Size = New System.Drawing.Size(101, 21)
        Me.nudHargaBerasPerLiter.TabIndex = 1
        Me.nudHargaBerasPerLiter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHargaBerasPerLiter.ThousandsSeparator = True
        Me.nudHargaBerasPerLiter.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'tpResultZakatFitrahFidyah
        '
        Me.tpResultZakatFitrahFidyah.Location = New System.Drawing.Point(4, 22)
        Me.tpResultZakatFitrahFidyah.Name = "tpResultZakatFitrahFidyah"
        Me.tpResultZakatFitrahFidyah.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResultZakatFitrahFidyah.Size = New System.Drawing.Size(894, 542)
        Me.tpResultZakatFitrahFidyah.TabIndex = 1
        Me.tpResultZakatFitrahFidyah.Text = "Hasil Perhitungan"
        Me.tpResultZakatFitrahFidyah.UseVisualStyleBackColor = True
        '
        'CustomPanel9
        '
        Me.CustomPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel9.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel9.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.CustomPanel9.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel9.Location = New System.Drawing.Point(915, 32)
        Me.CustomPanel9.Name = "CustomPanel9"
        Me.CustomPanel9.Size = New System.Drawing.Size(10, 568)
        Me.CustomPanel9.TabIndex = 3
        '
        'CustomPanel8
        '
        Me.CustomPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel8.BackgroundColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel8.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomPanel8.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel8.Location = New System.Drawing.Point(3, 32)
        Me.CustomPanel8.Name = "CustomPanel8"
        Me.CustomPanel8.Size = New System.Drawing.Size(10, 568)
        Me.CustomPanel8.TabIndex = 2
        '
        'CustomPanel7
        '
        Me.CustomPanel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel7.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel7.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel7.Controls.Add(Me.btHitungZakatFitrahDanFidyah)
        Me.CustomPanel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomPanel7.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel7.Location = New System.Drawing.Point(3, 600)
        Me.CustomPanel7.Name = "CustomPanel7"
        Me.CustomPanel7.Size = New System.Drawing.Size(922, 41)
        Me.CustomPanel7.TabIndex = 1
        '
        'btHitungZakatFitrahDanFidyah
        '
        Me.btHitungZakatFitrahDanFidyah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btHitungZakatFitrahDanFidyah.Location = New System.Drawing.Point(755, 3)
        Me.btHitungZakatFitrahDanFidyah.Name = "btHitungZakatFitrahDanFidyah"
        Me.btHitungZakatFitrahDanFidyah.Size = New System.Drawing.Size(157, 36)
        Me.btHitungZakatFitrahDanFidyah.TabIndex = 4
        Me.btHitungZakatFitrahDanFidyah.Text = "&Hitung Semua Zakat Fitrah / Fidyah"
        Me.btHitungZakatFitrahDanFidyah.UseVisualStyleBackColor = True
        '
        'CustomPanel6
        '
        Me.CustomPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel6.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel6.BackgroundColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CustomPanel6.Controls.Add(Me.Label1)
        Me.CustomPanel6.Controls.Add(Me.btToolTipZakatFitrah)
        Me.CustomPanel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel6.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel6.Location = New System.Drawing.Point(3, 3)
        Me.CustomPanel6.Name = "CustomPanel6"
        Me.CustomPanel6.Size = New System.Drawing.Size(922, 29)
        Me.CustomPanel6.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(54, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 14)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "ZAKAT FITRAH/FIDYAH"
        '
        'btToolTipZakatFitrah
        '
        Me.btToolTipZakatFitrah.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatFitrah.BackgroundImage = CType(resources.GetObject("btToolTipZakatFitrah.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatFitrah.Location = New System.Drawing.Point(10, 3)
        Me.btToolTipZakatFitrah.Name = "btToolTipZakatFitrah"
        Me.btToolTipZakatFitrah.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatFitrah.TabIndex = 11
        Me.btToolTipZakatFitrah.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CustomPanel15)
        Me.TabPage2.Controls.Add(Me.CustomPanel11)
        Me.TabPage2.Controls.Add(Me.CustomPanel12)
        Me.TabPage2.Controls.Add(Me.CustomPanel13)
        Me.TabPage2.Controls.Add(Me.CustomPanel14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(928, 644)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Zakat Maal (Pribadi)"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CustomPanel15
        '
        Me.CustomPanel15.BackColor = System.Drawing.Color.White
        Me.CustomPanel15.BackgroundColor1 = System.Drawing.Color.White
        Me.CustomPanel15.BackgroundColor2 = System.Drawing.Color.White
        Me.CustomPanel15.Controls.Add(Me.tcZakatMaal)
        Me.CustomPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel15.GradientMode = Zakat_Application_System__ZAKAS_.UICustomPanel.CustomPanel.EnumGradientMode.LinearHorisontal
        Me.CustomPanel15.Location = New System.Drawing.Point(13, 32)
        Me.CustomPanel15.Name = "CustomPanel15"
        Me.CustomPanel15.Size = New System.Drawing.Size(902, 568)
        Me.CustomPanel15.TabIndex = 8
        '
        'tcZakatMaal
        '
        Me.tcZakatMaal.Controls.Add(Me.TabPage12)
        Me.tcZakatMaal.Controls.Add(Me.tpResultZakatMaal)
        Me.tcZakatMaal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcZakatMaal.Location = New System.Drawing.Point(0, 0)
        Me.tcZakatMaal.Name = "tcZakatMaal"
        Me.tcZakatMaal.SelectedIndex = 0
        Me.tcZakatMaal.Size = New System.Drawing.Size(902, 568)
        Me.tcZakatMaal.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Controls.Add(Me.lbNishabStatusZakatMaal)
        Me.TabPage12.Controls.Add(Me.txtTotalHarta)
        Me.TabPage12.Controls.Add(Me.Label28)
        Me.TabPage12.Controls.Add(Me.GroupBox3)
        Me.TabPage12.Controls.Add(Me.gbNishabZakatMaal)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(894, 542)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Input"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'lbNishabStatusZakatMaal
        '
        Me.lbNishabStatusZakatMaal.AutoSize = True
        Me.lbNishabStatusZakatMaal.ForeColor = System.Drawing.Color.Green
        Me.lbNishabStatusZakatMaal.Location = New System.Drawing.Point(660, 152)
        Me.lbNishabStatusZakatMaal.Name = "lbNishabStatusZakatMaal"
        Me.lbNishabStatusZakatMaal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbNishabStatusZakatMaal.Size = New System.Drawing.Size(136, 13)
        Me.lbNishabStatusZakatMaal.TabIndex = 17
        Me.lbNishabStatusZakatMaal.Text = "Belum melebihi nishab"
        '
        'txtTotalHarta
        '
        Me.txtTotalHarta.BackColor = System.Drawing.SystemColors.Info
        Me.txtTotalHarta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalHarta.Location = New System.Drawing.Point(660, 168)
        Me.txtTotalHarta.Name = "txtTotalHarta"
        Me.txtTotalHarta.ReadOnly = True
        Me.txtTotalHarta.Size = New System.Drawing.Size(136, 21)
        Me.txtTotalHarta.TabIndex = 16
        Me.txtTotalHarta.Text = "0"
        Me.txtTotalHarta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(584, 171)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 13)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Total Harta"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.gbUangSimpanan)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 186)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(779, 276)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Harta Tersimpan Dalam 1 Haul (1 Tahun Hijriah)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btHitungZakatLogamMulia)
        Me.GroupBox1.Controls.Add(Me.txtJumlahPerakDlmMataUang)
        Me.GroupBox1.Controls.Add(Me.txtJumlahEmasDlmMataUang)
        Me.GroupBox1.Controls.Add(Me.txtJumlahTotalLogamMulia)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.nudJumlahLogamMuliaDll)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.nudJumlahPerakDlmGr)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.nudJumlahEmasDlmGr)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.btToolTipZakatEmasPerak)
        Me.GroupBox1.Location = New System.Drawing.Point(405, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(366, 249)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Logam Mulia  (Perhiasan yang tidak dipakai atau yang disimpan)"
        '
        'btHitungZakatLogamMulia
        '
        Me.btHitungZakatLogamMulia.Location = New System.Drawing.Point(285, 204)
        Me.btHitungZakatLogamMulia.Name = "btHitungZakatLogamMulia"
        Me.btHitungZakatLogamMulia.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatLogamMulia.TabIndex = 29
        Me.btHitungZakatLogamMulia.Text = "&Hitung"
        Me.btHitungZakatLogamMulia.UseVisualStyleBackColor = True
        '
        'txtJumlahPerakDlmMataUang
        '
        Me.txtJumlahPerakDlmMataUang.BackColor = System.Drawing.SystemColors.Info
        Me.txtJumlahPerakDlmMataUang.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPerakDlmMataUang.Location = New System.Drawing.Point(259, 66)
        Me.txtJumlahPerakDlmMataUang.Name = "txtJumlahPerakDlmMataUang"
        Me.txtJumlahPerakDlmMataUang.ReadOnly = True
        Me.txtJumlahPerakDlmMataUang.Size = New System.Drawing.Size(101, 21)
        Me.txtJumlahPerakDlmMataUang.TabIndex = 28
        Me.txtJumlahPerakDlmMataUang.Text = "0"
        Me.txtJumlahPerakDlmMataUang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJumlahEmasDlmMataUang
        '
        Me.txtJumlahEmasDlmMataUang.BackColor = System.Drawing.SystemColors.Info
        Me.txtJumlahEmasDlmMataUang.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahEmasDlmMataUang.Location = New System.Drawing.Point(259, 36)
        Me.txtJumlahEmasDlmMataUang.Name = "txtJumlahEmasDlmMataUang"
        Me.txtJumlahEmasDlmMataUang.ReadOnly = True
        Me.txtJumlahEmasDlmMataUang.Size = New System.Drawing.Size(101, 21)
        Me.txtJumlahEmasDlmMataUang.TabIndex = 27
        Me.txtJumlahEmasDlmMataUang.Text = "0"
        Me.txtJumlahEmasDlmMataUang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJumlahTotalLogamMulia
        '
        Me.txtJumlahTotalLogamMulia.BackColor = System.Drawing.SystemColors.Info
        Me.txtJumlahTotalLogamMulia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahTotalLogamMulia.Location = New System.Drawing.Point(259, 165)
        Me.txtJumlahTotalLogamMulia.Name = "txtJumlahTotalLogamMulia"
        Me.txtJumlahTotalLogamMulia.ReadOnly = True
        Me.txtJumlahTotalLogamMulia.Size = New System.Drawing.Size(101, 21)
        Me.txtJumlahTotalLogamMulia.TabIndex = 26
        Me.txtJumlahTotalLogamMulia.Text = "0"
        Me.txtJumlahTotalLogamMulia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(143, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(109, 13)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Total Logam Mulia"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(71, 112)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(182, 13)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "berlian, dll. Dalam mata uang)"
        '
        'nudJumlahLogamMuliaDll
        '
        Me.nudJumlahLogamMuliaDll.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudJumlahLogamMuliaDll.Location = New System.Drawing.Point(259, 101)
        Me.nudJumlahLogamMuliaDll.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.nudJumlahLogamMuliaDll.Name = "nudJumlahLogamMuliaDll"
        Me.nudJumlahLogamMuliaDll.Size = New System.Drawing.Size(101, 21)
        Me.nudJumlahLogamMuliaDll.TabIndex = 21
        Me.nudJumlahLogamMuliaDll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahLogamMuliaDll.ThousandsSeparator = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(71, 93)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(162, 13)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Lain - Lain (Seperti platina,"
        '
        'nudJumlahPerakDlmGr
        '
        Me.nudJumlahPerakDlmGr.DecimalPlaces = 3
        Me.nudJumlahPerakDlmGr.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.nudJumlahPerakDlmGr.Location = New System.Drawing.Point(172, 66)
        Me.nudJumlahPerakDlmGr.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudJumlahPerakDlmGr.Name = "nudJumlahPerakDlmGr"
        Me.nudJumlahPerakDlmGr.Size = New System.Drawing.Size(81, 21)
        Me.nudJumlahPerakDlmGr.TabIndex = 15
        Me.nudJumlahPerakDlmGr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahPerakDlmGr.ThousandsSeparator = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(62, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(107, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Perak (Dalam gr)"
        '
        'nudJumlahEmasDlmGr
        '
        Me.nudJumlahEmasDlmGr.DecimalPlaces = 3
        Me.nudJumlahEmasDlmGr.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.nudJumlahEmasDlmGr.Location = New System.Drawing.Point(172, 37)
        Me.nudJumlahEmasDlmGr.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudJumlahEmasDlmGr.Name = "nudJumlahEmasDlmGr"
        Me.nudJumlahEmasDlmGr.Size = New System.Drawing.Size(81, 21)
        Me.nudJumlahEmasDlmGr.TabIndex = 13
        Me.nudJumlahEmasDlmGr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudJumlahEmasDlmGr.ThousandsSeparator = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(64, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Emas (Dalam gr)"
        '
        'btToolTipZakatEmasPerak
        '
        Me.btToolTipZakatEmasPerak.BackColor = System.Drawing.Color.LightYellow
        Me.btToolTipZakatEmasPerak.BackgroundImage = CType(resources.GetObject("btToolTipZakatEmasPerak.BackgroundImage"), System.Drawing.Image)
        Me.btToolTipZakatEmasPerak.Location = New System.Drawing.Point(15, 36)
        Me.btToolTipZakatEmasPerak.Name = "btToolTipZakatEmasPerak"
        Me.btToolTipZakatEmasPerak.Size = New System.Drawing.Size(23, 22)
        Me.btToolTipZakatEmasPerak.TabIndex = 11
        Me.btToolTipZakatEmasPerak.UseVisualStyleBackColor = False
        '
        'gbUangSimpanan
        '
        Me.gbUangSimpanan.Controls.Add(Me.btHitungZakatUangSimpanan)
        Me.gbUangSimpanan.Controls.Add(Me.txtJumlahTotalUangSimpanan)
        Me.gbUangSimpanan.Controls.Add(Me.nudJumlahUangSimpananDll)
        Me.gbUangSimpanan.Controls.Add(Me.Label25)
        Me.gbUangSimpanan.Controls.Add(Me.btToolTipZakatUangSimpanan)
        Me.gbUangSimpanan.Controls.Add(Me.nudJumlahPiutang)
        Me.gbUangSimpanan.Controls.Add(Me.Label19)
        Me.gbUangSimpanan.Controls.Add(Me.Label18)
        Me.gbUangSimpanan.Controls.Add(Me.nudJumlahUangDeposito)
        Me.gbUangSimpanan.Controls.Add(Me.Label17)
        Me.gbUangSimpanan.Controls.Add(Me.nudJumlahUangTabungan)
        Me.gbUangSimpanan.Controls.Add(Me.Label16)
        Me.gbUangSimpanan.Controls.Add(Me.nudJumlahUangTunai)
        Me.gbUangSimpanan.Controls.Add(Me.Label15)
        Me.gbUangSimpanan.Location = New System.Drawing.Point(6, 20)
        Me.gbUangSimpanan.Name = "gbUangSimpanan"
        Me.gbUangSimpanan.Size = New System.Drawing.Size(375, 249)
        Me.gbUangSimpanan.TabIndex = 8
        Me.gbUangSimpanan.TabStop = False
        Me.gbUangSimpanan.Text = "Uang Simpanan (Dalam mata uang)"
        '
        'btHitungZakatUangSimpanan
        '
        Me.btHitungZakatUangSimpanan.Location = New System.Drawing.Point(284, 204)
        Me.btHitungZakatUangSimpanan.Name = "btHitungZakatUangSimpanan"
        Me.btHitungZakatUangSimpanan.Size = New System.Drawing.Size(75, 36)
        Me.btHitungZakatUangSimpanan.TabIndex = 21
        Me.btHitungZakatUangSimpanan.Text = "&Hitung"
        Me.btHitungZakatUangSimpanan.UseVisualStyleBackColor = True
        '
        'txtJumlahTotalUangSimpanan
        '
        Me.txtJumlahTotalUangSimpanan.BackColor = System.Drawing.SystemColors.Info
        Me.txtJumlahTotalUangSimpanan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
