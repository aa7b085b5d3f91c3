''' <summary>Zakat perniagaan.</summary>
Public Class NiagaTests

    <Fact>
    Public Sub InputsFillTotalsNishabAndStatus()
        Dim f = ShowMain()
        Try
            ' 85 g of gold at 1,000,000 per gram gives the 85,000,000 nishab.
            SetValue(f, "nudHargaEmas1GrZakatNiaga", 1000000)
            Assert.Equal("85,000,000", Find(f, "txtNishabEmasZakatNiaga").Text)
            SetValue(f, "nudModalDiputar", 80000000)
            SetValue(f, "nudKeuntungan", 20000000)
            SetValue(f, "nudPiutang", 10000000)
            SetValue(f, "nudHutang", 5000000)
            SetValue(f, "nudKerugian", 5000000)
            ' Wealth is 80 + 20 + 10 = 110 million and deductions are debt 5 + loss 5 = 10
            ' million. That leaves a net of 100 million, which reaches the nishab.
            Assert.Equal("110,000,000", Find(f, "txtTotalKekayaan").Text)
            Assert.Equal("10,000,000", Find(f, "txtTotalKerugian").Text)
            Assert.Equal("100,000,000", Find(f, "txtTotalKekayaanBersih").Text)
            Assert.Equal("Sudah melebihi nishab", Find(f, "lbStatusNishabZakatNiaga").Text)
            SetValue(f, "nudKerugian", 20000000)
            ' A net of exactly 85,000,000 equals the nishab and still counts as reached.
            Assert.Equal("85,000,000", Find(f, "txtTotalKekayaanBersih").Text)
            Assert.Equal("Sudah melebihi nishab", Find(f, "lbStatusNishabZakatNiaga").Text)
            SetValue(f, "nudHargaEmas1GrZakatNiaga", 1100000)
            ' At 1,100,000 per gram the nishab rises to 93,500,000, above the net of 85,000,000.
            Assert.Equal("Belum melebihi nishab", Find(f, "lbStatusNishabZakatNiaga").Text)
            SetValue(f, "nudKerugian", 120000000)
            ' The net is 110,000,000 - 125,000,000 and is shown negative rather than held at zero.
            Assert.Equal("-15,000,000", Find(f, "txtTotalKekayaanBersih").Text)
            Assert.Equal("Belum melebihi nishab", Find(f, "lbStatusNishabZakatNiaga").Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub TradingCompanyPaysOnNetWealth()
        Dim f = ShowMain()
        Try
            SetValue(f, "nudModalDiputar", 80000000)
            SetValue(f, "nudKeuntungan", 20000000)
            SetValue(f, "nudHutang", 10000000)
            Reveal(f, "nudModalDiputar")
            Press(f, "btHitungZakatNiaga")
            Dim r = Result(f, "tpResultZakatNiaga")
            ' For a trading company, capital 80,000,000 + profit 20,000,000 - debt 10,000,000 =
            ' 90,000,000, and 2.5% of that is 2,250,000.
            Assert.StartsWith("Jumlah Zakat Niaga (Perusahaan Dagang) yang harus dikeluarkan adalah : 2,250,000", r)
            Assert.Contains("= 2.5% x 90,000,000", r)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub ServiceCompanyPaysOnWealthOrNetIncome()
        Dim f = ShowMain()
        Try
            SetValue(f, "nudJasaKekayaan", 40000000)
            SetValue(f, "nudJasaPendapatanBersih", 50000000)
            ' The service wealth field is editable by default. Only 40,000,000 x 2.5% = 1,000,000
            ' is expected, so the net income entered beforehand plays no part.
            Assert.True(Find(f, "nudJasaKekayaan").Enabled)
            Assert.False(Find(f, "nudJasaPendapatanBersih").Enabled)
            Reveal(f, "nudJasaKekayaan")
            Press(f, "btHitungZakatNiaga")
            Assert.StartsWith("Jumlah Zakat Niaga (Perusahaan Jasa) yang harus dikeluarkan adalah : 1,000,000", Result(f, "tpResultZakatNiaga"))

            Check(f, "rbJasaPendapatanBersih")
            Assert.False(Find(f, "nudJasaKekayaan").Enabled)
            Assert.True(Find(f, "nudJasaPendapatanBersih").Enabled)
            Press(f, "btHitungZakatNiaga")
            Dim r = Result(f, "tpResultZakatNiaga")
            ' After switching, net income of 50,000,000 is charged at 10%, giving 5,000,000.
            Assert.StartsWith("Jumlah Zakat Niaga (Perusahaan Jasa) yang harus dikeluarkan adalah : 5,000,000", r)
            Assert.Contains("= 10% x 50,000,000", r)

            SetValue(f, "nudJasaPendapatanBersih", 20000000)
            Press(f, "btHitungZakatNiaga")
            r = Result(f, "tpResultZakatNiaga")
            ' At the starting prices, 20,000,000 of net income falls below the nishab, so nothing
            ' is due.
            Assert.StartsWith("Jumlah Zakat Niaga (Perusahaan Jasa) yang harus dikeluarkan adalah : 0", r)
            Assert.Contains("Jumlah Nishab lebih besar = Belum melebihi nishab", r)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
