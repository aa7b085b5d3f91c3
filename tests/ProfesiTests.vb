''' <summary>Zakat profesi.</summary>
Public Class ProfesiTests

    <Fact>
    Public Sub InputsFillNishabNetIncomeAndStatus()
        Dim f = ShowMain()
        Try
            SetValue(f, "nudHargaBeras1kg", 10000)
            ' 5,200,000 at 10,000 per kg is a nishab of 520 kg of rice.
            Assert.Equal("5,200,000", Find(f, "txtNishabZakatProfesi").Text)
            SetValue(f, "nudPendapatanPerBulan", 8000000)
            SetValue(f, "nudPengeluaranPerBulan", 3000000)
            ' Yearly figures are twelve times the monthly ones: income 96,000,000 and spending
            ' 36,000,000. Net is 5,000,000 a month and 60,000,000 a year, which reaches the
            ' nishab.
            Assert.Equal("96,000,000", Find(f, "txtPendapatanPerTahun").Text)
            Assert.Equal("36,000,000", Find(f, "txtPengeluaranPerTahun").Text)
            Assert.Equal("5,000,000", Find(f, "txtPendapatanBersihPerBulan").Text)
            Assert.Equal("60,000,000", Find(f, "txtPendapatanBersihPerTahun").Text)
            Assert.Equal("Sudah melebihi nishab", Find(f, "lbNishabStatusZakatProfesi").Text)
            SetValue(f, "nudHargaBeras1kg", 200000)
            ' At 200,000 per kg the nishab is 104,000,000, above the 60,000,000 net.
            Assert.Equal("Belum melebihi nishab", Find(f, "lbNishabStatusZakatProfesi").Text)

            SetValue(f, "nudPengeluaranPerBulan", 8500000)
            ' Spending above income gives a negative net, -500,000 a month and -6,000,000 a year.
            ' It is shown as is and stays below nishab.
            Assert.Equal("-500,000", Find(f, "txtPendapatanBersihPerBulan").Text)
            Assert.Equal("-6,000,000", Find(f, "txtPendapatanBersihPerTahun").Text)
            Assert.Equal("Belum melebihi nishab", Find(f, "lbNishabStatusZakatProfesi").Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub ProfesiPaysMonthlyAndYearlyAboveNishab()
        Dim f = ShowMain()
        Try
            SetValue(f, "nudPendapatanPerBulan", 8000000)
            SetValue(f, "nudPengeluaranPerBulan", 3000000)
            Press(f, "btHitungZakatProfesi")
            Dim r = Result(f, "tpResultZakatProfesi")
            ' Zakat is 2.5% of net income: 5,000,000 x 2.5% = 125,000 a month and 60,000,000 x
            ' 2.5% = 1,500,000 a year.
            Assert.StartsWith("Jumlah Zakat Profesi (Per Bulan) yang harus dikeluarkan adalah : 125,000", r)
            Assert.Contains("Jumlah Zakat Profesi (Per Tahun) yang harus dikeluarkan adalah : 1,500,000", r)
            Assert.Contains("Jumlah Nishab <= Pendapatan Bersih per Tahun = Sudah melebihi nishab", r)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub ProfesiBelowNishabPaysNothing()
        Dim f = ShowMain()
        Try
            ' 200,000 a month is 2,400,000 a year, below the nishab of 2,600,000.
            SetValue(f, "nudPendapatanPerBulan", 200000)
            Press(f, "btHitungZakatProfesi")
            Dim r = Result(f, "tpResultZakatProfesi")
            ' Both lines must end right after 0, and carriage returns are removed so either line
            ' ending passes.
            Assert.StartsWith("Jumlah Zakat Profesi (Per Bulan) yang harus dikeluarkan adalah : 0" & vbLf &
                              "Jumlah Zakat Profesi (Per Tahun) yang harus dikeluarkan adalah : 0" & vbLf, r.Replace(vbCr, ""))
            Assert.Contains("Belum melebihi nishab", r)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
