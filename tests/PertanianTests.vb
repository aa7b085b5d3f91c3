''' <summary>Zakat pertanian.</summary>
Public Class PertanianTests

    <Fact>
    Public Sub InputsFillNishabInMoneyAndKgAndCropValue()
        Dim f = ShowMain()
        Try
            SetValue(f, "nudHargaBeras1KgZakatPertanian", 12000)
            SetValue(f, "nudHargaHasilPertanianPerKg", 6000)
            ' The nishab is 750 kg of rice: 750 x 12,000 = 9,000,000 in money, and 9,000,000 /
            ' 6,000 = 1,500 kg of the crop.
            Assert.Equal("9,000,000", Find(f, "txtNishabZakatPertanian").Text)
            Assert.Equal("1,500", Find(f, "txtNishabZakatHasilPertanianDlmKg").Text)
            SetValue(f, "nudHasilPertanianDlmKg", 2000)
            ' The crop value is kilograms times price, 2,000 x 6,000. It follows a price change:
            ' 2,000 x 3,000 = 6,000,000.
            Assert.Equal("12,000,000", Find(f, "txtHasilPertanianDlmMataUang").Text)
            SetValue(f, "nudHargaHasilPertanianPerKg", 3000)
            Assert.Equal("6,000,000", Find(f, "txtHasilPertanianDlmMataUang").Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub HardWateringPaysFiveAndEasyTenPercent()
        Dim f = ShowMain()
        Try
            ' Rice and crop at the same price: the nishab is 750 kg.
            SetValue(f, "nudHasilPertanianDlmKg", 1000)
            Press(f, "btHitungZakatPertanian")
            ' Hard watering is the default and takes 5%, so 1,000 kg gives 50 kg, stated in
            ' kilograms rather than money.
            Assert.StartsWith("Jumlah Zakat Pertanian yang harus dikeluarkan adalah : 50 Kg", Result(f, "tpResultZakatPertanian"))

            Check(f, "rbAirMudah")
            Press(f, "btHitungZakatPertanian")
            Dim r = Result(f, "tpResultZakatPertanian")
            ' Easy watering takes 10%, which is 100 kg.
            Assert.StartsWith("Jumlah Zakat Pertanian yang harus dikeluarkan adalah : 100 Kg", r)
            Assert.Contains("= 10% x 1,000", r)

            SetValue(f, "nudHasilPertanianDlmKg", 749)
            Press(f, "btHitungZakatPertanian")
            r = Result(f, "tpResultZakatPertanian")
            ' 749 kg is one below the 750 kg nishab, so nothing is due.
            Assert.StartsWith("Jumlah Zakat Pertanian yang harus dikeluarkan adalah : 0 Kg", r)
            Assert.Contains("Jumlah Nishab > Hasil Pertanian = Belum melebihi nishab", r)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
