''' <summary>Zakat maal inputs, savings, metals and both.</summary>
Public Class MaalTests

    ''' <summary>
    ''' The savings parts sum to 57,000,000 (30 + 15 + 3 + 2 + 7 million). The metals are 10 g of
    ''' gold, 100 g of silver and 500,000 of other precious metal.
    ''' </summary>
    Private Shared Sub FillMaal(ByVal f As Form)
        SetValue(f, "nudJumlahUangTunai", 30000000)
        SetValue(f, "nudJumlahUangTabungan", 15000000)
        SetValue(f, "nudJumlahUangDeposito", 3000000)
        SetValue(f, "nudJumlahPiutang", 2000000)
        SetValue(f, "nudJumlahUangSimpananDll", 7000000)
        SetValue(f, "nudJumlahEmasDlmGr", 10)
        SetValue(f, "nudJumlahPerakDlmGr", 100)
        SetValue(f, "nudJumlahLogamMuliaDll", 500000)
    End Sub

    <Fact>
    Public Sub InputsFillTotalsNishabAndStatus()
        Dim f = ShowMain()
        Try
            ' Before any input is entered, the status reads below nishab.
            Assert.Equal("Belum melebihi nishab", Find(f, "lbNishabStatusZakatMaal").Text)
            SetValue(f, "nudHargaPerak1Gr", 10000)
            FillMaal(f)
            ' With silver at 10,000 per gram, silver is 100 x 10,000 = 1,000,000 and gold is
            ' 3,500,000 at the starting gold price. Metals then total 3,500,000 + 1,000,000 +
            ' 500,000 = 5,000,000, wealth is 57,000,000 + 5,000,000 = 62,000,000, and the silver
            ' nishab is 595 g x 10,000.
            Assert.Equal("57,000,000", Find(f, "txtJumlahTotalUangSimpanan").Text)
            Assert.Equal("3,500,000", Find(f, "txtJumlahEmasDlmMataUang").Text)
            Assert.Equal("1,000,000", Find(f, "txtJumlahPerakDlmMataUang").Text)
            Assert.Equal("5,000,000", Find(f, "txtJumlahTotalLogamMulia").Text)
            Assert.Equal("62,000,000", Find(f, "txtTotalHarta").Text)
            Assert.Equal("5,950,000", Find(f, "txtNishabPerak").Text)
            Assert.Equal("Sudah melebihi nishab", Find(f, "lbNishabStatusZakatMaal").Text)

            SetValue(f, "nudHargaEmas1Gr", 1000000)
            Assert.Equal("85,000,000", Find(f, "txtNishabEmas").Text)
            Assert.Equal("10,000,000", Find(f, "txtJumlahEmasDlmMataUang").Text)
            Assert.Equal("68,500,000", Find(f, "txtTotalHarta").Text)
            ' Wealth is now 57,000,000 + 10,000,000 + 1,000,000 + 500,000 = 68,500,000. That is
            ' below the gold nishab of 85,000,000 though far above the silver nishab of 5,950,000,
            ' so the status follows the gold nishab.
            Assert.Equal("Belum melebihi nishab", Find(f, "lbNishabStatusZakatMaal").Text)

            ' With no gold held, only the nishab follows the gold price.
            SetValue(f, "nudJumlahEmasDlmGr", 0)
            ' The nishab becomes 85 x 600,000 = 51,000,000, and wealth is 57,000,000 + 1,000,000 +
            ' 500,000 = 58,500,000.
            SetValue(f, "nudHargaEmas1Gr", 600000)
            Assert.Equal("Sudah melebihi nishab", Find(f, "lbNishabStatusZakatMaal").Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub SavingsListEachPartAndPayAboveNishab()
        Dim f = ShowMain()
        Try
            FillMaal(f)
            Press(f, "btHitungZakatUangSimpanan")
            Dim r = Result(f, "tpResultZakatMaal")
            ' 57,000,000 x 2.5% = 1,425,000. The savings-only report lists each part and leaves
            ' the metals section out.
            Assert.StartsWith("Jumlah Zakat Uang Simpanan yang harus dikeluarkan adalah : 1,425,000", r)
            Assert.Contains("Jumlah Uang Tabungan = 15,000,000", r)
            Assert.Contains("Jumlah Lain-Lain (Seperti saham,obligasi,dll) = 7,000,000", r)
            Assert.Contains("Sehingga, Total Uang Simpanan = 57,000,000", r)
            Assert.DoesNotContain("Logam Mulia <<", r)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub MetalsBelowNishabPayNothing()
        Dim f = ShowMain()
        Try
            FillMaal(f)
            Press(f, "btHitungZakatLogamMulia")
            Dim r = Result(f, "tpResultZakatMaal")
            Assert.StartsWith("Jumlah Zakat Logam Mulia yang harus dikeluarkan adalah : 0", r)
            Assert.Contains("Jumlah Nishab > Total Logam Mulia = Belum melebihi nishab", r)
            ' At the starting prices the metals total 14,000,000 (gold 3,500,000, silver
            ' 10,000,000, other 500,000). That is below the 29,750,000 nishab, so nothing is due.
            Assert.Contains("Sehingga, Total Logam Mulia (Dlm Mata Uang)= 14,000,000", r)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub MaalChargesBothPartsWhenTheirSumReachesNishab()
        Dim f = ShowMain()
        Try
            FillMaal(f)
            ' Metals alone (14,000,000) are below the nishab of 29,750,000; the sum is not.
            Press(f, "btHitungZakatMaal")
            Dim r = Result(f, "tpResultZakatMaal")
            ' Together, 57,000,000 + 14,000,000 = 71,000,000 reaches the nishab, so both parts are
            ' charged at 2.5%: 1,425,000 + 350,000 = 1,775,000.
            Assert.StartsWith("Jumlah Zakat Uang Simpanan yang harus dikeluarkan adalah : 1,425,000", r)
            Assert.Contains("Jumlah Zakat Logam Mulia yang harus dikeluarkan adalah : 350,000", r)
            Assert.Contains("Jumlah Zakat Maal (Uang Simpanan dan Logam Mulia) adalah : 1,775,000", r)
            Assert.Contains("= 2.5% x 71,000,000", r)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub TotalEqualToNishabIsCharged()
        Dim f = ShowMain()
        Try
            ' 29,750,000 equals the starting nishab and is charged, 2.5% of it being 743,750. One
            ' less yields nothing, so reaching the nishab includes equality.
            SetValue(f, "nudJumlahUangTunai", 29750000)
            Press(f, "btHitungZakatUangSimpanan")
            Assert.StartsWith("Jumlah Zakat Uang Simpanan yang harus dikeluarkan adalah : 743,750", Result(f, "tpResultZakatMaal"))
            SetValue(f, "nudJumlahUangTunai", 29749999)
            Press(f, "btHitungZakatMaal")
            Assert.StartsWith("Jumlah Zakat Maal (Uang Simpanan dan Logam Mulia) adalah : 0", Result(f, "tpResultZakatMaal"))
        Finally
            CloseAll()
        End Try
    End Sub

End Class
