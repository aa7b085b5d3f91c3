''' <summary>Zakat hadiah.</summary>
Public Class HadiahTests

    <Fact>
    Public Sub FivePartsAndTheirTotal()
        Dim f = ShowMain()
        Try
            ' The nishab boxes update as the prices change, without pressing any button: 520 ×
            ' 10,000, 750 × 10,000 and 85 × 1,000,000.
            SetValue(f, "nudHargaBeras1KgZakatHadiah", 10000)
            SetValue(f, "nudHargaEmas1GrZakatHadiah", 1000000)
            Assert.Equal("5,200,000", Find(f, "txtNishabZakatHadiah1").Text)
            Assert.Equal("7,500,000", Find(f, "txtNishabZakatHadiah2").Text)
            Assert.Equal("85,000,000", Find(f, "txtNishabEmasZakatHadiah").Text)

            ' Salary gift exactly at nishab I is due; profession commission below it is not.
            SetValue(f, "nudHadiahGaji", 5200000)
            SetValue(f, "nudKomisiPerusahaan", 20000000)
            SetValue(f, "nudKomisiProfesi", 5000000)
            SetValue(f, "nudHibahTidakTerduga", 1000000)
            SetValue(f, "nudTotalMaalZakatHadiah", 80000000)
            SetValue(f, "nudHibahTerduga", 10000000)
            Press(f, "btHitungZakatHadiah")
            Dim r = Result(f, "tpResultZakatHadiah")
            ' 130,000 is 2.5% of 5,200,000.
            Assert.StartsWith("Jumlah Zakat Hadiah Yang Berkaitan Dengan Gaji yang harus dikeluarkan adalah : 130,000", r)
            ' 2,000,000 is 10% of 20,000,000.
            Assert.Contains("Jumlah Zakat Komisi Dari Perusahaan yang harus dikeluarkan adalah : 2,000,000", r)
            Assert.Contains("Jumlah Zakat Komisi Dari Profesi yang harus dikeluarkan adalah : 0", r)
            ' 200,000 is 20% of 1,000,000.
            Assert.Contains("Jumlah Zakat Hibah Tidak Terduga yang harus dikeluarkan adalah : 200,000", r)
            ' 2,250,000 is 2.5% of 80,000,000 + 10,000,000.
            Assert.Contains("Jumlah Zakat Harta + Hibah Terduga yang harus dikeluarkan adalah : 2,250,000", r)
            ' 4,580,000 is the sum 130,000 + 2,000,000 + 0 + 200,000 + 2,250,000.
            Assert.Contains("Jumlah Total Zakat Hadiah dan sejenisnya yang harus dikeluarkan adalah : 4,580,000", r)
        Finally
            ' Closing in Finally releases the form even when an assert fails.
            CloseAll()
        End Try
    End Sub

End Class
