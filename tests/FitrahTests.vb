''' <summary>Zakat fitrah, fidyah and both.</summary>
Public Class FitrahTests

    <Fact>
    Public Sub FitrahFidyahAndBoth()
        Dim f = ShowMain()
        Try
            ' All three results come from a rice price of 12,000, 4 people and 10 days.
            SetValue(f, "nudHargaBerasPerLiter", 12000)
            SetValue(f, "nudJumlahOrang", 4)
            SetValue(f, "nudJumlahHari", 10)

            Press(f, "btHitungZakatFitrah")
            Dim r = Result(f, "tpResultZakatFitrahFidyah")
            ' 168,000 equals 3.5 × 12,000 × 4.
            Assert.StartsWith("Jumlah Zakat Fitrah yang harus dikeluarkan adalah : 168,000", r)
            Assert.DoesNotContain("Fidyah <<", r)

            Press(f, "bHitungFidyah")
            r = Result(f, "tpResultZakatFitrahFidyah")
            Assert.StartsWith("Jumlah Fidyah yang harus dikeluarkan adalah : 420,000", r)
            Assert.DoesNotContain("Zakat Fitrah <<", r)

            Press(f, "btHitungZakatFitrahDanFidyah")
            r = Result(f, "tpResultZakatFitrahFidyah")
            ' 588,000 is 168,000 + 420,000. The combined run also shows both breakdown sections
            ' and selects the result tab.
            Assert.Contains("Jumlah Zakat Fitrah dan Fidyah adalah : 588,000", r)
            Assert.Contains(">> Perhitungan Zakat Fitrah <<", r)
            Assert.Contains(">> Perhitungan Fidyah <<", r)
            Assert.Equal("Hasil Perhitungan", CType(Find(f, "tcZakatFitrah"), TabControl).SelectedTab.Text)
        Finally
            ' Closing everything in Finally keeps a failed assert from leaving windows open for
            ' the next test.
            CloseAll()
        End Try
    End Sub

End Class
