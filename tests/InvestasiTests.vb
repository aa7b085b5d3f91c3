''' <summary>Zakat investasi.</summary>
Public Class InvestasiTests

    <Fact>
    Public Sub RadioButtonsSwitchTheAmountThatCanBeTyped()
        ' CloseAll sits in Finally, so it runs even when an assertion throws, and the next test
        ' starts without this window open.
        Dim f = ShowMain()
        Try
            ' The net-income field starts editable and the gross one locked. Each radio button
            ' unlocks its own field and locks the other.
            Assert.True(Find(f, "nudPenghasilanBersih").Enabled)
            Assert.False(Find(f, "nudPenghasilanKotor").Enabled)
            Check(f, "rbPenghasilanKotor")
            Assert.False(Find(f, "nudPenghasilanBersih").Enabled)
            Assert.True(Find(f, "nudPenghasilanKotor").Enabled)
            Check(f, "rbPenghasilanBersih")
            Assert.True(Find(f, "nudPenghasilanBersih").Enabled)
            Assert.False(Find(f, "nudPenghasilanKotor").Enabled)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub NetIncomePaysTenAndGrossFivePercent()
        Dim f = ShowMain()
        Try
            SetValue(f, "nudHargaBerasPerKgZakatInvestasi", 10000)
            ' 7,500,000 at 10,000 per kg is a nishab of 750 kg of rice.
            Assert.Equal("7,500,000", Find(f, "txtNishabZakatInvestasi").Text)
            SetValue(f, "nudPenghasilanBersih", 10000000)
            SetValue(f, "nudPenghasilanKotor", 20000000)
            ' Both amounts are set before the press, so the radio button only picks which one is
            ' charged. Net 10,000,000 at 10% and gross 20,000,000 at 5% both come to 1,000,000.
            Press(f, "btHitungZakatInvestasi")
            Dim r = Result(f, "tpResultZakatInvestasi")
            Assert.StartsWith("Jumlah Zakat Investasi yang harus dikeluarkan adalah : 1,000,000", r)
            Assert.Contains("= 10% x 10,000,000", r)

            Check(f, "rbPenghasilanKotor")
            Press(f, "btHitungZakatInvestasi")
            r = Result(f, "tpResultZakatInvestasi")
            Assert.StartsWith("Jumlah Zakat Investasi yang harus dikeluarkan adalah : 1,000,000", r)
            Assert.Contains("= 5% x 20,000,000", r)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub IncomeBelowNishabPaysNothing()
        Dim f = ShowMain()
        Try
            SetValue(f, "nudPenghasilanBersih", 1000000)
            Press(f, "btHitungZakatInvestasi")
            Dim r = Result(f, "tpResultZakatInvestasi")
            ' Carriage returns are stripped so either line ending passes, and the line feed after
            ' 0 makes the amount exactly zero.
            Assert.StartsWith("Jumlah Zakat Investasi yang harus dikeluarkan adalah : 0" & vbLf, r.Replace(vbCr, ""))
            Assert.Contains("Jumlah Nishab > Penghasilan = Belum melebihi nishab", r)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
