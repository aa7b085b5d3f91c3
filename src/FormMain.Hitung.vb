' Computes zakat for gifts, trade and farm produce, and keeps the form's running totals and nishab
' status labels current as inputs change. The three Hitung_ procedures each swap a fresh read-only
' UCRichText into their result tab. Each reads spinners and comma-grouped text boxes, applies a
' threshold-and-rate rule to every component, and writes a summary and then a step-by-step trace,
' with the summary shown bold and blue. The button handlers only dispatch to these and sibling
' Hitung_ procedures. The value-change handlers form chains: a spinner edit rewrites a derived
' text box, whose TextChanged handler recomputes the next total, until the nishab status label at
' the end of the chain is refreshed.
Imports System.Text
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing

Partial Public Class FormMain
    Inherits Form

    ''' <summary>
    ''' Builds the gift-and-similar zakat report from five independent components: salary-related
    ''' gift, company commission, professional commission, unexpected grant, and wealth plus
    ''' expected grant. Each component has its own threshold and rate, and the grand total is their
    ''' plain sum. The result tab is selected before any calculation runs.
    ''' </summary>
    Private Sub Hitung_ZakatHadiah()

        ' Disposing the previous result control and then clearing the collection keeps repeated
        ' clicks from stacking viewers on the tab. It also releases the old control's resources.
        If Me.tpResultZakatHadiah.HasChildren Then Me.tpResultZakatHadiah.Controls(0).Dispose()
        Me.tpResultZakatHadiah.Controls.Clear()

        ' The new viewer is parented, docked to fill and made read-only, so the user sees the
        ' report but cannot edit it in place.
        Dim uc As New UCRichText(vbLf & vbLf, False, Nothing, "", Nothing, Nothing)
        uc.Parent = Me.tpResultZakatHadiah
        uc.Dock = DockStyle.Fill
        uc.txtContent.ReadOnly = True
        Me.tcZakatHadiah.SelectedTab = tpResultZakatHadiah

        ' Spinner values are Decimal and are converted to Double, so that all arithmetic below is
        ' done in Double alongside the values parsed from text.
        Dim HargaBeras1Kg = CDbl(nudHargaBeras1KgZakatHadiah.Value)
        Dim HargaEmas1gr = CDbl(nudHargaEmas1GrZakatHadiah.Value)

        ' The thresholds are not recomputed here; they are parsed back from the comma-grouped text
        ' boxes. They therefore reflect whatever those boxes currently show. Nishab 1 is used for
        ' salary gifts and professional commission, nishab 2 for company commission.
        Dim NishabZakatHadiah1 = CCurrency.RemoveFormatDigitGrouping(txtNishabZakatHadiah1.Text, ",")
        Dim NishabZakatHadiah2 = CCurrency.RemoveFormatDigitGrouping(txtNishabZakatHadiah2.Text, ",")
        Dim NishabEmas = CCurrency.RemoveFormatDigitGrouping(txtNishabEmasZakatHadiah.Text, ",")

        Dim HadiahGaji = CDbl(nudHadiahGaji.Value)
        Dim TotalMaal = CDbl(nudTotalMaalZakatHadiah.Value)
        Dim HibahTerduga = CDbl(nudHibahTerduga.Value)
        Dim HibahTidakTerduga = CDbl(nudHibahTidakTerduga.Value)
        Dim KomisiPerusahaan = CDbl(nudKomisiPerusahaan.Value)
        Dim KomisiProfesi = CDbl(nudKomisiProfesi.Value)

        Dim ZakatHadiahGaji As Double = 0.0
        Dim ZakatKomisiPerusahaan As Double = 0.0
        Dim ZakatKomisiProfesi As Double = 0.0
        Dim ZakatHibahTidakTerduga As Double = 0.0
        Dim ZakatHarta As Double = 0.0
        Dim ZakatTotal As Double = 0.0

        ' The expected grant is pooled with existing wealth and tested against the gold nishab as
        ' one amount, not on its own.
        Dim TotalHartaHibahTerduga = TotalMaal + HibahTerduga

        ' The test is strictly greater-than, so an amount exactly equal to the nishab is charged.
        ' For example, a nishab of 6,240,000 and a gift of 10,000,000 give 2.5% × 10,000,000 =
        ' 250,000.
        If NishabZakatHadiah1 > HadiahGaji Then
            ZakatHadiahGaji = 0
        Else
            ZakatHadiahGaji = 2.5 / 100 * HadiahGaji
        End If

        ' Company commission uses the second, larger threshold and a 10% rate. For example, with a
        ' nishab of 9,000,000, a commission of 20,000,000 gives 2,000,000.
        If NishabZakatHadiah2 > KomisiPerusahaan Then
            ZakatKomisiPerusahaan = 0
        Else
            ZakatKomisiPerusahaan = 10 / 100 * KomisiPerusahaan
        End If

        If NishabZakatHadiah1 > KomisiProfesi Then
            ZakatKomisiProfesi = 0
        Else
            ZakatKomisiProfesi = 2.5 / 100 * KomisiProfesi
        End If

        ' The unexpected grant has no threshold and is always charged 20%. For example, 1,000,000
        ' gives 200,000, and a zero amount gives zero.
        ZakatHibahTidakTerduga = 20 / 100 * HibahTidakTerduga

        ' Wealth plus expected grant below the gold nishab gives zero. Otherwise 2.5% is taken of
        ' the pooled sum. For example, 80,000,000 + 10,000,000 = 90,000,000 against a nishab of
        ' 85,000,000 gives 2,250,000.
        If NishabEmas > TotalHartaHibahTerduga Then
            ZakatHarta = 0
        Else
            ZakatHarta = 2.5 / 100 * TotalHartaHibahTerduga
        End If

        ZakatTotal = ZakatHadiahGaji + ZakatKomisiPerusahaan + ZakatKomisiProfesi + ZakatHibahTidakTerduga + ZakatHarta

        Dim HasilPerhitunganZakatHadiah = New StringBuilder()
        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Hadiah Yang Berkaitan Dengan Gaji yang harus dikeluarkan adalah : " &
                         CCurrency.FormatDigitGrouping(ZakatHadiahGaji, ",", ".") & vbCrLf)

        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Komisi Dari Perusahaan yang harus dikeluarkan adalah : " &
                         CCurrency.FormatDigitGrouping(ZakatKomisiPerusahaan, ",", ".") & vbCrLf)

        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Komisi Dari Profesi yang harus dikeluarkan adalah : " &
                         CCurrency.FormatDigitGrouping(ZakatKomisiProfesi, ",", ".") & vbCrLf)

        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Hibah Tidak Terduga yang harus dikeluarkan adalah : " &
                         CCurrency.FormatDigitGrouping(ZakatHibahTidakTerduga, ",", ".") & vbCrLf)

        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Harta + Hibah Terduga yang harus dikeluarkan adalah : " &
                         CCurrency.FormatDigitGrouping(ZakatHarta, ",", ".") & vbCrLf)

        HasilPerhitunganZakatHadiah.Append("Jumlah Total Zakat Hadiah dan sejenisnya yang harus dikeluarkan adalah : " &
                         CCurrency.FormatDigitGrouping(ZakatTotal, ",", ".") & vbCrLf)

        HasilPerhitunganZakatHadiah.Append(vbCrLf)
        HasilPerhitunganZakatHadiah.Append(vbCrLf)

        HasilPerhitunganZakatHadiah.Append("------- PROSES PERHITUNGAN -------" & vbCrLf)

        HasilPerhitunganZakatHadiah.Append(vbCrLf)

        HasilPerhitunganZakatHadiah.Append(">> Perhitungan Zakat Hadiah Yang Berkaitan Dengan Gaji <<" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Harga Beras Per Kg = " & CCurrency.FormatDigitGrouping(HargaBeras1Kg, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Nishab (Setara 520 kg beras) = " & CCurrency.FormatDigitGrouping(NishabZakatHadiah1, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Hadiah Yang Berkaitan Dengan Gaji = " & CCurrency.FormatDigitGrouping(HadiahGaji, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        ' The trace repeats the same comparisons as the calculation, so its wording and its "= 0"
        ' branches stay consistent with the computed values. Any change to a threshold rule must
        ' be made in both places.
        If NishabZakatHadiah1 > HadiahGaji Then
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab > Hadiah Yang Berkaitan Dengan Gaji = Belum melebihi nishab" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab <= Hadiah Yang Berkaitan Dengan Gaji = Sudah melebihi nishab" & vbCrLf)
        End If
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Hadiah Yang Berkaitan Dengan Gaji yang harus dikeluarkan adalah" & vbCrLf)
        If NishabZakatHadiah1 > HadiahGaji Then
            HasilPerhitunganZakatHadiah.Append("= 0" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("= 2.5% x Hadiah Yang Berkaitan Dengan Gaji" & vbCrLf)
            HasilPerhitunganZakatHadiah.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(HadiahGaji, ",", ".") & vbCrLf)
            ' No trailing line break is added on this branch; the two vbCrLf calls that follow end
            ' the section for both branches.
            HasilPerhitunganZakatHadiah.Append("= " & CCurrency.FormatDigitGrouping(ZakatHadiahGaji, ",", "."))
        End If

        HasilPerhitunganZakatHadiah.Append(vbCrLf)
        HasilPerhitunganZakatHadiah.Append(vbCrLf)

        HasilPerhitunganZakatHadiah.Append(">> Perhitungan Zakat Komisi dari Perusahaan <<" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Harga Beras Per Kg = " & CCurrency.FormatDigitGrouping(HargaBeras1Kg, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Nishab (Setara 750 kg beras) = " & CCurrency.FormatDigitGrouping(NishabZakatHadiah2, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Komisi dari Perusahaan = " & CCurrency.FormatDigitGrouping(KomisiPerusahaan, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        If NishabZakatHadiah2 > KomisiPerusahaan Then
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab > Komisi dari Perusahaan = Belum melebihi nishab" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab <= Komisi dari Perusahaan = Sudah melebihi nishab" & vbCrLf)
        End If
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Komisi dari Perusahaan Gaji yang harus dikeluarkan adalah" & vbCrLf)
        If NishabZakatHadiah2 > KomisiPerusahaan Then
            HasilPerhitunganZakatHadiah.Append("= 0" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("= 10% x Komisi dari Perusahaan" & vbCrLf)
            HasilPerhitunganZakatHadiah.Append("= 10% x " & CCurrency.FormatDigitGrouping(KomisiPerusahaan, ",", ".") & vbCrLf)
            HasilPerhitunganZakatHadiah.Append("= " & CCurrency.FormatDigitGrouping(ZakatKomisiPerusahaan, ",", "."))
        End If
        HasilPerhitunganZakatHadiah.Append(vbCrLf)
        HasilPerhitunganZakatHadiah.Append(vbCrLf)

        HasilPerhitunganZakatHadiah.Append(">> Perhitungan Zakat Komisi dari Profesi <<" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Harga Beras Per Kg = " & CCurrency.FormatDigitGrouping(HargaBeras1Kg, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Nishab (Setara 520 kg beras) = " & CCurrency.FormatDigitGrouping(NishabZakatHadiah1, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Komisi dari Profesi = " & CCurrency.FormatDigitGrouping(KomisiProfesi, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        If NishabZakatHadiah1 > KomisiProfesi Then
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab > Komisi dari Profesi = Belum melebihi nishab" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab <= Komisi dari Profesi = Sudah melebihi nishab" & vbCrLf)
        End If
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Komisi dari Profesi yang harus dikeluarkan adalah" & vbCrLf)
        If NishabZakatHadiah1 > KomisiProfesi Then
            HasilPerhitunganZakatHadiah.Append("= 0" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("= 2.5% x Komisi dari Profesi" & vbCrLf)
            HasilPerhitunganZakatHadiah.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(KomisiProfesi, ",", ".") & vbCrLf)
            HasilPerhitunganZakatHadiah.Append("= " & CCurrency.FormatDigitGrouping(ZakatKomisiProfesi, ",", "."))
        End If
        HasilPerhitunganZakatHadiah.Append(vbCrLf)
        HasilPerhitunganZakatHadiah.Append(vbCrLf)

        HasilPerhitunganZakatHadiah.Append(">> Perhitungan Zakat Hibah Tidak terduga <<" & vbCrLf)
        ' The text states that this component has no nishab and is treated like found treasure,
        ' which matches the unconditional 20% rate above.
        HasilPerhitunganZakatHadiah.Append("Nishab = Tidak ada. Dianggap seperti Rikaz/Barang Temuan" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Hibah Tidak terduga = " & CCurrency.FormatDigitGrouping(HibahTidakTerduga, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Hibah Tidak terduga yang harus dikeluarkan adalah" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("= 20% x Hibah Tidak terduga" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("= 20% x " & CCurrency.FormatDigitGrouping(HibahTidakTerduga, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("= " & CCurrency.FormatDigitGrouping(ZakatHibahTidakTerduga, ",", "."))
        HasilPerhitunganZakatHadiah.Append(vbCrLf)
        HasilPerhitunganZakatHadiah.Append(vbCrLf)

        HasilPerhitunganZakatHadiah.Append(">> Perhitungan Zakat Hibah Terduga <<" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Harga Emas 1 gr = " & CCurrency.FormatDigitGrouping(HargaEmas1gr, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Nishab (Setara 85 gr emas) = " & CCurrency.FormatDigitGrouping(NishabEmas, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Hibah Terduga = " & CCurrency.FormatDigitGrouping(HibahTerduga, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Harta + Hibah Terduga = " & CCurrency.FormatDigitGrouping(TotalHartaHibahTerduga, ",", ".") & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        If NishabEmas > TotalHartaHibahTerduga Then
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab > Harta + Hibah Terduga = Belum melebihi nishab" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("Jumlah Nishab <= Harta + Hibah Terduga = Sudah melebihi nishab" & vbCrLf)
        End If
        HasilPerhitunganZakatHadiah.Append("" & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("Jumlah Zakat Harta + Hibah Terduga yang harus dikeluarkan adalah" & vbCrLf)
        If NishabEmas > TotalHartaHibahTerduga Then
            HasilPerhitunganZakatHadiah.Append("= 0" & vbCrLf)
        Else
            HasilPerhitunganZakatHadiah.Append("= 2.5% x (Harta + Hibah Terduga)" & vbCrLf)
            HasilPerhitunganZakatHadiah.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(TotalHartaHibahTerduga, ",", ".") & vbCrLf)
            HasilPerhitunganZakatHadiah.Append("= " & CCurrency.FormatDigitGrouping(ZakatHarta, ",", "."))
        End If
        HasilPerhitunganZakatHadiah.Append(vbCrLf)
        HasilPerhitunganZakatHadiah.Append(vbCrLf)

        HasilPerhitunganZakatHadiah.Append("Jumlah Total Zakat Hadiah dan sejenisnya yang harus dikeluarkan adalah : " & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("= Zakat Hadiah Yang Berkaitan Dengan Gaji + Zakat Komisi Dari Perusahaan + Zakat Komisi Dari Profesi + Zakat Hibah Tidak Terduga + Zakat Harta Dan Hibah Yang Terduga" & vbCrLf)
        ' These five terms are joined with default Double-to-string conversion rather than
        ' FormatDigitGrouping. They therefore appear without digit grouping, unlike the other
        ' figures in the report.
        HasilPerhitunganZakatHadiah.Append("= " & ZakatHadiahGaji & " + " & ZakatKomisiPerusahaan & " + " & ZakatKomisiProfesi & " + " & ZakatHibahTidakTerduga & " + " & ZakatHarta & vbCrLf)
        HasilPerhitunganZakatHadiah.Append("= " & CCurrency.FormatDigitGrouping(ZakatTotal, ",", "."))

        ' Highlighting is applied after the text is set, because selection ranges index into the
        ' current content.
        uc.txtContent.Text = HasilPerhitunganZakatHadiah.ToString()

        If uc.txtContent.Lines.Length > 0 Then
            ' Selects the six summary lines. The RichTextBox stores each vbCrLf as a single
            ' newline character, so the extra 6 covers one break per line and the bold blue
            ' styling stops exactly at the blank line.
            uc.txtContent.Select(0, uc.txtContent.Lines(0).Length + uc.txtContent.Lines(1).Length + uc.txtContent.Lines(2).Length + uc.txtContent.Lines(3).Length + uc.txtContent.Lines(4).Length + uc.txtContent.Lines(5).Length + 6)
            uc.txtContent.SelectionFont = New Drawing.Font(uc.txtContent.Font, FontStyle.Bold)
            uc.txtContent.SelectionColor = Drawing.Color.Blue
            ' Collapsing the selection to the start leaves the caret at the top and prevents later
            ' typing or formatting from touching the highlighted block.
            uc.txtContent.Select(0, 0)
        End If

    End Sub

    ''' <summary>
    ''' Computes trade zakat for one of two company kinds chosen by tab index. Index 0 is trade,
    ''' charged 2.5% of net wealth. Any other index is services, where a radio button picks 2.5% of
    ''' wealth or 10% of net income. Every case is tested against the gold nishab.
    ''' </summary>
    Private Sub Hitung_ZakatNiaga()

        If Me.tpResultZakatNiaga.HasChildren Then Me.tpResultZakatNiaga.Controls(0).Dispose()
        Me.tpResultZakatNiaga.Controls.Clear()

        Dim uc As New UCRichText(vbLf & vbLf, False, Nothing, "", Nothing, Nothing)
        uc.Parent = Me.tpResultZakatNiaga
        uc.Dock = DockStyle.Fill
        uc.txtContent.ReadOnly = True
        Me.tcZakatNiaga.SelectedTab = tpResultZakatNiaga

        Dim HargaEmas1Gr = CDbl(nudHargaEmas1GrZakatNiaga.Value)

        ' The gold nishab is parsed from its text box; it is not computed here from the per-gram
        ' price.
        Dim NishabEmas = CCurrency.RemoveFormatDigitGrouping(txtNishabEmasZakatNiaga.Text, ",")

        Dim TotalAset As Double = 0.0
        Dim TotalAsetJasa As Double = 0.0

        Dim ZakatNiaga As Double = 0.0
        Dim ZakatNiagaJasa As Double = 0.0

        Dim ZakatNiagaDanSejenisnya As Double = 0.0

        ' SubJudul labels the report headings. It is set in whichever branch runs, so the headings
        ' always name the chosen company kind.
        Dim SubJudul = ""
        If tcNiagaTipePerusahaan.SelectedIndex = 0 Then
            TotalAset = CCurrency.RemoveFormatDigitGrouping(txtTotalKekayaanBersih.Text, ",")
            TotalAsetJasa = TotalAset

            If NishabEmas > TotalAset Then
                ZakatNiaga = 0.0
                ZakatNiagaDanSejenisnya = 0.0
            Else
                ZakatNiaga = 2.5 / 100 * TotalAset
                ZakatNiagaDanSejenisnya = ZakatNiaga
            End If
            SubJudul = "Perusahaan Dagang"

        Else
            ' IIf returns Object and evaluates both spinner values; the chosen one is converted
            ' implicitly to Double. Wealth is used when rbJasaKekayaan is checked, and net income
            ' otherwise.
            TotalAsetJasa = IIf(rbJasaKekayaan.Checked, nudJasaKekayaan.Value, nudJasaPendapatanBersih.Value)
            If NishabEmas > TotalAsetJasa Then
                ZakatNiagaJasa = 0.0
                ZakatNiagaDanSejenisnya = 0.0
            Else
                ' The rate follows the same radio button as the base. For example, with income
                ' selected, 100,000,000 against a nishab of 85,000,000 gives 10,000,000.
                ZakatNiagaJasa = IIf(rbJasaKekayaan.Checked, (2.5 / 100) * TotalAsetJasa, (10 / 100) * TotalAsetJasa)
                ZakatNiagaDanSejenisnya = ZakatNiagaJasa
            End If
            SubJudul = "Perusahaan Jasa"
        End If

        Dim sbResult = New StringBuilder()
        sbResult.Append("Jumlah Zakat Niaga (" & SubJudul & ") yang harus dikeluarkan adalah : " &
                         CCurrency.FormatDigitGrouping(ZakatNiagaDanSejenisnya, ",", ".") & vbCrLf)
        sbResult.Append(vbCrLf)
        sbResult.Append(vbCrLf)
        sbResult.Append("------- PROSES PERHITUNGAN -------" & vbCrLf)
        sbResult.Append(vbCrLf)

        sbResult.Append(">> Perhitungan Zakat Niaga (" & SubJudul & ") <<" & vbCrLf)
        sbResult.Append("Harga Emas 1 gr = " & CCurrency.FormatDigitGrouping(HargaEmas1Gr, ",", ".") & vbCrLf)

        If tcNiagaTipePerusahaan.SelectedIndex = 0 Then
            ' The trade branch echoes the text box contents exactly as typed. The service branches
            ' reformat the spinner value.
            sbResult.Append("Jumlah Kekayaan Bersih = " & txtTotalKekayaanBersih.Text & vbCrLf)
        Else
            If rbJasaKekayaan.Checked Then
                sbResult.Append("Jumlah Kekayaan = " & CCurrency.FormatDigitGrouping(nudJasaKekayaan.Value, ",", ".") & vbCrLf)
            Else
                sbResult.Append("Jumlah Pendapatan Bersih = " & CCurrency.FormatDigitGrouping(nudJasaPendapatanBersih.Value, ",", ".") & vbCrLf)
            End If
        End If


        sbResult.Append("" & vbCrLf)
        If NishabEmas > TotalAsetJasa Then
            sbResult.Append("Jumlah Nishab lebih besar = Belum melebihi nishab" & vbCrLf)
        Else
            sbResult.Append("Jumlah Nishab lebih kecil = Sudah melebihi nishab" & vbCrLf)
        End If
        sbResult.Append("" & vbCrLf)

        sbResult.Append("Jumlah Zakat Niaga (" & SubJudul & ") yang harus dikeluarkan adalah" & vbCrLf)
        If NishabEmas > TotalAsetJasa Then
            sbResult.Append("= 0" & vbCrLf)
        Else
            ' The trace must branch on the same tab index and radio state as the calculation, or
            ' the displayed formula and the result would disagree.
            If tcNiagaTipePerusahaan.SelectedIndex = 0 Then
                sbResult.Append("= 2.5% x Kekayaan Bersih" & vbCrLf)
                sbResult.Append("= 2.5% x " & txtTotalKekayaanBersih.Text & vbCrLf)
                sbResult.Append("= " & CCurrency.FormatDigitGrouping(ZakatNiaga, ",", "."))
            Else
                If rbJasaKekayaan.Checked Then
                    sbResult.Append("= 2.5% x Kekayaan" & vbCrLf)
                    sbResult.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(nudJasaKekayaan.Value, ",", ".") & vbCrLf)
                    sbResult.Append("= " & CCurrency.FormatDigitGrouping(ZakatNiagaJasa, ",", "."))
                Else
                    sbResult.Append("= 10% x Pendapatan Bersih" & vbCrLf)
                    sbResult.Append("= 10% x " & CCurrency.FormatDigitGrouping(nudJasaPendapatanBersih.Value, ",", ".") & vbCrLf)
                    sbResult.Append("= " & CCurrency.FormatDigitGrouping(ZakatNiagaJasa, ",", "."))
                End If
            End If
        End If
        sbResult.Append(vbCrLf)
        sbResult.Append(vbCrLf)

        uc.txtContent.Text = sbResult.ToString()

        If uc.txtContent.Lines.Length > 0 Then
            ' Only the first line is the summary here, so only that line is bolded and coloured.
            uc.txtContent.Select(0, uc.txtContent.Lines(0).Length)
            uc.txtContent.SelectionFont = New Drawing.Font(uc.txtContent.Font, FontStyle.Bold)
            uc.txtContent.SelectionColor = Drawing.Color.Blue
            uc.txtContent.Select(0, 0)
        End If

    End Sub

    ''' <summary>
    ''' Computes farm zakat in kilograms, not money. The harvest weight is compared with a nishab
    ''' that is also in kilograms. If it reaches the nishab, 5% or 10% is taken depending on the
    ''' rbAirSusah radio button.
    ''' </summary>
    Private Sub Hitung_ZakatPertanian()

        If Me.tpResultZakatPertanian.HasChildren Then Me.tpResultZakatPertanian.Controls(0).Dispose()
        Me.tpResultZakatPertanian.Controls.Clear()

        Dim uc As New UCRichText(vbLf & vbLf, False, Nothing, "", Nothing, Nothing)
        uc.Parent = Me.tpResultZakatPertanian
        uc.Dock = DockStyle.Fill
        uc.txtContent.ReadOnly = True
        Me.tcZakatPertanian.SelectedTab = tpResultZakatPertanian

        Dim HargaBeras1Kg = CDbl(nudHargaBeras1KgZakatPertanian.Value)
        Dim HargaHasilPertanianPerKg = CDbl(nudHargaHasilPertanianPerKg.Value)

        ' The nishab is read from its text box in kilograms, so its units match
        ' HasilPertanianDlmKg for the comparison below.
        Dim NishabHasilPertanianDlmKg = CCurrency.RemoveFormatDigitGrouping(txtNishabZakatHasilPertanianDlmKg.Text, ",")

        Dim HasilPertanianDlmKg = CDbl(nudHasilPertanianDlmKg.Value)

        Dim TotalZakatPertanianDlmKg As Double = 0.0

        If NishabHasilPertanianDlmKg > HasilPertanianDlmKg Then
            TotalZakatPertanianDlmKg = 0
        Else
            ' When rbAirSusah is checked the rate is 5%; otherwise it is 10%. For example, 1,000
            ' kg against a 700 kg nishab gives 50 kg or 100 kg. IIf's Object result is converted
            ' to Double on assignment.
            TotalZakatPertanianDlmKg = IIf(rbAirSusah.Checked, (5 / 100) * HasilPertanianDlmKg, (10 / 100) * HasilPertanianDlmKg)
        End If

        Dim sbResult = New StringBuilder()
        ' The result carries a "Kg" suffix because it is a weight of produce, not a currency
        ' amount.
        sbResult.Append("Jumlah Zakat Pertanian yang harus dikeluarkan adalah : " & CCurrency.FormatDigitGrouping(TotalZakatPertanianDlmKg, ",", ".") & " Kg" & vbCrLf)
        sbResult.Append(vbCrLf)
        sbResult.Append(vbCrLf)
        sbResult.Append("------- PROSES PERHITUNGAN -------" & vbCrLf)
        sbResult.Append(vbCrLf)

        sbResult.Append(">> Perhitungan Zakat Pertanian <<" & vbCrLf)
        sbResult.Append("Harga Beras Per Kg = " & CCurrency.FormatDigitGrouping(HargaBeras1Kg, ",", ".") & vbCrLf)
        sbResult.Append("Harga Hasil Pertanian Per Kg = " & CCurrency.FormatDigitGrouping(HargaHasilPertanianPerKg, ",", ".") & vbCrLf)
        sbResult.Append("Jumlah Hasil Pertanian (Dlm Kg) = " & CCurrency.FormatDigitGrouping(HasilPertanianDlmKg, ",", ".") & " Kg" & vbCrLf)
        sbResult.Append("Jumlah Nishab (Dlm Kg) = " & CCurrency.FormatDigitGrouping(NishabHasilPertanianDlmKg, ",", ".") & " Kg" & vbCrLf)
        sbResult.Append("" & vbCrLf)
        If NishabHasilPertanianDlmKg > HasilPertanianDlmKg Then
            sbResult.Append("Jumlah Nishab > Hasil Pertanian = Belum melebihi nishab" & vbCrLf)
        Else
            sbResult.Append("Jumlah Nishab <= Hasil Pertanian = Sudah melebihi nishab" & vbCrLf)
        End If
        sbResult.Append(vbCrLf)
        sbResult.Append("Jumlah Zakat Pertanian yang harus dikeluarkan adalah" & vbCrLf)
        If NishabHasilPertanianDlmKg > HasilPertanianDlmKg Then
            sbResult.Append("= 0" & vbCrLf)
        Else
            If rbAirSusah.Checked Then
                sbResult.Append("= 5% x Hasil Pertanian" & vbCrLf)
                sbResult.Append("= 5% x " & CCurrency.FormatDigitGrouping(HasilPertanianDlmKg, ",", ".") & vbCrLf)
                sbResult.Append("= " & CCurrency.FormatDigitGrouping(TotalZakatPertanianDlmKg, ",", ".") & " Kg")
            Else
                sbResult.Append("= 10% x Hasil Pertanian" & vbCrLf)
                sbResult.Append("= 10% x " & CCurrency.FormatDigitGrouping(HasilPertanianDlmKg, ",", ".") & vbCrLf)
                sbResult.Append("= " & CCurrency.FormatDigitGrouping(TotalZakatPertanianDlmKg, ",", ".") & " Kg")
            End If
        End If
        sbResult.Append(vbCrLf)
        sbResult.Append(vbCrLf)

        uc.txtContent.Text = sbResult.ToString()

        If uc.txtContent.Lines.Length > 0 Then
            ' As in the trade report, only the single summary line is highlighted.
            uc.txtContent.Select(0, uc.txtContent.Lines(0).Length)
            uc.txtContent.SelectionFont = New Drawing.Font(uc.txtContent.Font, FontStyle.Bold)
            uc.txtContent.SelectionColor = Drawing.Color.Blue
            uc.txtContent.Select(0, 0)
        End If
    End Sub

    ''' <summary>
    ''' The three fitrah/fidyah buttons share one procedure and differ only in the EZakatType
    ''' passed. Semua asks for both kinds together.
    ''' </summary>
    Private Sub btHitungZakatFitrah_Click(sender As Object, e As EventArgs) Handles btHitungZakatFitrah.Click
        Me.Hitung_ZakatFitrahFidyah(EZakatType.ZakatFitrah)
    End Sub

    Private Sub bHitungFidyah_Click(sender As Object, e As EventArgs) Handles bHitungFidyah.Click
        Me.Hitung_ZakatFitrahFidyah(EZakatType.Fidyah)
    End Sub

    Private Sub btHitungZakatFitrahDanFidyah_Click(sender As Object, e As EventArgs) Handles btHitungZakatFitrahDanFidyah.Click
        Me.Hitung_ZakatFitrahFidyah(EZakatType.Semua)
    End Sub

    ''' <summary>
    ''' The savings, precious-metal and combined buttons likewise share Hitung_ZakatMaal and select
    ''' the part by EZakatType.
    ''' </summary>
    Private Sub btHitungZakatUangSimpanan_Click(sender As Object, e As EventArgs) Handles btHitungZakatUangSimpanan.Click
        Me.Hitung_ZakatMaal(EZakatType.UangSimpanan)
    End Sub

    Private Sub btHitungZakatLogamMulia_Click(sender As Object, e As EventArgs) Handles btHitungZakatLogamMulia.Click
        Me.Hitung_ZakatMaal(EZakatType.LogamMulia)
    End Sub

    Private Sub btHitungZakatMaal_Click(sender As Object, e As EventArgs) Handles btHitungZakatMaal.Click
        Me.Hitung_ZakatMaal(EZakatType.Semua)
    End Sub

    Private Sub btHitungZakatProfesi_Click(sender As Object, e As EventArgs) Handles btHitungZakatProfesi.Click
        Me.Hitung_ZakatProfesi()
    End Sub

    Private Sub btHitungZakatInvestasi_Click(sender As Object, e As EventArgs) Handles btHitungZakatInvestasi.Click
        Me.Hitung_ZakatInvestasi()
    End Sub

    Private Sub btHitungZakatHadiah_Click(sender As Object, e As EventArgs) Handles btHitungZakatHadiah.Click
        Me.Hitung_ZakatHadiah()
    End Sub

    Private Sub btHitungZakatNiaga_Click(sender As Object, e As EventArgs) Handles btHitungZakatNiaga.Click
        Me.Hitung_ZakatNiaga()
    End Sub

    Private Sub pnLogo_Click(sender As Object, e As EventArgs) Handles pnLogo.Click
        ' Each click creates a new non-modal about form; earlier instances are not reused.
        Dim dlg = New FormAboutMe(Me)
        dlg.Show()
    End Sub

    Private Sub btInfoNishabZakatMaal_Click(sender As Object, e As EventArgs) Handles btInfoNishabZakatMaal.Click
        ' Loads the explanatory text from a path relative to the data folder and shows it
        ' non-modally, titled with the current main tab's caption. The dialog is kept in
        ' ChildForm.
        Dim fileText = GetTextData("\Data\NishabZakatMaal.txt")
        Dim dlg = New FormShowText(Me, Me.TCMAIN.SelectedTab.Text, fileText, False)
        dlg.Show()
        ChildForm = dlg
    End Sub

    Private Sub nudHargaEmas1Gr_ValueChanged(sender As Object, e As EventArgs) Handles nudHargaEmas1Gr.ValueChanged
        ' The gold price feeds two derived boxes: the nishab, 85 × price per gram, and the value
        ' of the gold held. For example, a price of 1,000,000 gives a nishab of 85,000,000. Both
        ' box changes ripple onward through their TextChanged handlers.
        txtNishabEmas.Text = CCurrency.FormatDigitGrouping(85 * nudHargaEmas1Gr.Value, ",", ".")
        txtJumlahEmasDlmMataUang.Text = CCurrency.FormatDigitGrouping(nudJumlahEmasDlmGr.Value * nudHargaEmas1Gr.Value, ",", ".")
    End Sub

    Private Sub nudHargaPerak1Gr_ValueChanged(sender As Object, e As EventArgs) Handles nudHargaPerak1Gr.ValueChanged
        ' The silver price similarly rewrites the silver nishab (595 × price per gram) and the
        ' currency value of the silver held.
        txtNishabPerak.Text = CCurrency.FormatDigitGrouping(595 * nudHargaPerak1Gr.Value, ",", ".")
        txtJumlahPerakDlmMataUang.Text = CCurrency.FormatDigitGrouping(nudJumlahPerakDlmGr.Value * nudHargaPerak1Gr.Value, ",", ".")
    End Sub

    Private Sub Hitung_TotalUangSimpanan()
        ' Sums the five savings spinners directly in Decimal. Writing the total triggers
        ' txtJumlahTotalUangSimpanan_TextChanged, which continues the chain to the overall wealth
        ' total.
        txtJumlahTotalUangSimpanan.Text = CCurrency.FormatDigitGrouping(nudJumlahUangTunai.Value + nudJumlahUangTabungan.Value + nudJumlahUangDeposito.Value + nudJumlahPiutang.Value + nudJumlahUangSimpananDll.Value, ",", ".")
    End Sub

    ''' <summary>
    ''' Each of the five savings spinners calls the same total routine, so editing any one refreshes
    ''' the whole sum.
    ''' </summary>
    Private Sub nudJumlahUangTunai_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahUangTunai.ValueChanged
        Me.Hitung_TotalUangSimpanan()
    End Sub

    Private Sub nudJumlahUangTabungan_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahUangTabungan.ValueChanged
        Me.Hitung_TotalUangSimpanan()
    End Sub

    Private Sub nudJumlahUangDeposito_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahUangDeposito.ValueChanged
        Me.Hitung_TotalUangSimpanan()
    End Sub

    Private Sub nudJumlahPiutang_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahPiutang.ValueChanged
        Me.Hitung_TotalUangSimpanan()

    End Sub

    Private Sub nudJumlahUangSimpananDll_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahUangSimpananDll.ValueChanged
        Me.Hitung_TotalUangSimpanan()
    End Sub

    Private Sub nudJumlahEmasDlmGr_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahEmasDlmGr.ValueChanged
        ' Changing the gram amount only affects the holding value, not the nishab, so only the
        ' value box is rewritten here.
        txtJumlahEmasDlmMataUang.Text = CCurrency.FormatDigitGrouping(nudJumlahEmasDlmGr.Value * nudHargaEmas1Gr.Value, ",", ".")
    End Sub

    Private Sub nudJumlahPerakDlmGr_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahPerakDlmGr.ValueChanged
        txtJumlahPerakDlmMataUang.Text = CCurrency.FormatDigitGrouping(nudJumlahPerakDlmGr.Value * nudHargaPerak1Gr.Value, ",", ".")
    End Sub

    Private Sub Hitung_TotalLogamMulia()
        ' Values are parsed back from the formatted text boxes rather than taken from the
        ' spinners. This procedure must therefore run after those boxes are updated, which is why
        ' it is triggered by their TextChanged events.
        Dim EmasDlmMataUang = CCurrency.RemoveFormatDigitGrouping(txtJumlahEmasDlmMataUang.Text, ",")
        Dim PerakDlmMataUang = CCurrency.RemoveFormatDigitGrouping(txtJumlahPerakDlmMataUang.Text, ",")
        Dim JumlahLogamMuliaDll = CDbl(nudJumlahLogamMuliaDll.Value)
        ' Writing the metals total fires txtJumlahTotalLogamMulia_TextChanged, which recomputes
        ' the overall wealth.
        txtJumlahTotalLogamMulia.Text = CCurrency.FormatDigitGrouping(EmasDlmMataUang + PerakDlmMataUang + JumlahLogamMuliaDll, ",", ".")
    End Sub

    Private Sub txtJumlahEmasDlmMataUang_TextChanged(sender As Object, e As EventArgs) Handles txtJumlahEmasDlmMataUang.TextChanged
        Me.Hitung_TotalLogamMulia()
    End Sub

    Private Sub txtJumlahPerakDlmMataUang_TextChanged(sender As Object, e As EventArgs) Handles txtJumlahPerakDlmMataUang.TextChanged
        Me.Hitung_TotalLogamMulia()
    End Sub

    Private Sub nudJumlahLogamMuliaDll_ValueChanged(sender As Object, e As EventArgs) Handles nudJumlahLogamMuliaDll.ValueChanged
        Me.Hitung_TotalLogamMulia()
    End Sub

    Private Sub Hitung_TotalHarta()
        ' Adds the savings total and the metals total, both parsed from text. Writing
        ' txtTotalHarta triggers the nishab status check below it.
        Dim UangSimpanan = CCurrency.RemoveFormatDigitGrouping(txtJumlahTotalUangSimpanan.Text, ",")
        Dim EmasPeraklogamMulia = CCurrency.RemoveFormatDigitGrouping(txtJumlahTotalLogamMulia.Text, ",")
        txtTotalHarta.Text = CCurrency.FormatDigitGrouping(UangSimpanan + EmasPeraklogamMulia, ",", ".")
    End Sub

    Private Sub txtJumlahTotalUangSimpanan_TextChanged(sender As Object, e As EventArgs) Handles txtJumlahTotalUangSimpanan.TextChanged
        Me.Hitung_TotalHarta()
    End Sub

    Private Sub txtJumlahTotalLogamMulia_TextChanged(sender As Object, e As EventArgs) Handles txtJumlahTotalLogamMulia.TextChanged
        Me.Hitung_TotalHarta()
    End Sub

    ''' <summary>
    ''' This is the end of the change chain. Any edit to savings or metals ripples through the
    ''' totals to here and refreshes the nishab status label, as does a new gold nishab.
    ''' </summary>
    Private Sub txtTotalHarta_TextChanged(sender As Object, e As EventArgs) Handles txtTotalHarta.TextChanged, txtNishabEmas.TextChanged
        ' This handler also runs when the gold nishab changes, so the label stays correct after a
        ' gold price edit even when the wealth total itself is unchanged.
        Dim NishabEmas = CCurrency.RemoveFormatDigitGrouping(txtNishabEmas.Text, ",")
        Dim TotalHarta = CCurrency.RemoveFormatDigitGrouping(txtTotalHarta.Text, ",")
        ' A zero total always shows "not yet reached", even when the nishab is also zero. For
        ' example, with a gold price of 0 and no wealth, 0 > 0 is false but the zero check still
        ' selects the green branch. Or evaluates both sides, which is harmless here.
        If NishabEmas > TotalHarta Or TotalHarta = 0.0 Then
            lbNishabStatusZakatMaal.Text = "Belum melebihi nishab"
            lbNishabStatusZakatMaal.ForeColor = Drawing.Color.Green
        Else
            lbNishabStatusZakatMaal.Text = "Sudah melebihi nishab"
            lbNishabStatusZakatMaal.ForeColor = Drawing.Color.Purple
        End If
    End Sub

    Private Sub btInfoNishabZakatProfesi_Click(sender As Object, e As EventArgs) Handles btInfoNishabZakatProfesi.Click
        ' Same pattern as the other info buttons, loading the professional-zakat explanation file.
        Dim fileText = GetTextData("\Data\NishabZakatProfesi.txt")
        Dim dlg = New FormShowText(Me, Me.TCMAIN.SelectedTab.Text, fileText, False)
        dlg.Show()
        ChildForm = dlg
    End Sub

    Private Sub nudHargaBeras1kg_ValueChanged(sender As Object, e As EventArgs) Handles nudHargaBeras1kg.ValueChanged
        txtNishabZakatProfesi.Text = CCurrency.FormatDigitGrouping(520 * nudHargaBeras1kg.Value, ",", ".")
    End Sub

    Private Sub nudPendapatanPerBulan_ValueChanged(sender As Object, e As EventArgs) Handles nudPendapatanPerBulan.ValueChanged
        ' Writing the yearly income box triggers Hitung_PendapatanBersih through its TextChanged
        ' handler.
        txtPendapatanPerTahun.Text = CCurrency.FormatDigitGrouping(12 * nudPendapatanPerBulan.Value, ",", ".")
    End Sub

    Private Sub nudPengeluaranPerBulan_ValueChanged(sender As Object, e As EventArgs) Handles nudPengeluaranPerBulan.ValueChanged
        txtPengeluaranPerTahun.Text = CCurrency.FormatDigitGrouping(12 * nudPengeluaranPerBulan.Value, ",", ".")
    End Sub

    Private Sub Hitung_PendapatanBersih()
        ' Net income is computed from the monthly spinners, not from the yearly text boxes that
        ' trigger this call. For example, 10,000,000 income less 4,000,000 expenses gives
        ' 6,000,000 per month and 72,000,000 per year. A negative result is possible when expenses
        ' exceed income.
        txtPendapatanBersihPerBulan.Text = CCurrency.FormatDigitGrouping(nudPendapatanPerBulan.Value - nudPengeluaranPerBulan.Value, ",", ".")
        txtPendapatanBersihPerTahun.Text = CCurrency.FormatDigitGrouping(12 * (nudPendapatanPerBulan.Value - nudPengeluaranPerBulan.Value), ",", ".")
    End Sub

    Private Sub txtPendapatanPerTahun_TextChanged(sender As Object, e As EventArgs) Handles txtPendapatanPerTahun.TextChanged
        Me.Hitung_PendapatanBersih()
    End Sub

    Private Sub txtPengeluaranPerTahun_TextChanged(sender As Object, e As EventArgs) Handles txtPengeluaranPerTahun.TextChanged
        Me.Hitung_PendapatanBersih()
    End Sub

    Private Sub txtPendapatanBersihPerTahun_TextChanged(sender As Object, e As EventArgs) Handles txtPendapatanBersihPerTahun.TextChanged, txtNishabZakatProfesi.TextChanged
        Dim NishabZakatProfesi = CCurrency.RemoveFormatDigitGrouping(txtNishabZakatProfesi.Text, ",")
        Dim PendapatanBersihPerTahun = CCurrency.RemoveFormatDigitGrouping(txtPendapatanBersihPerTahun.Text, ",")
        ' As for wealth, a zero net yearly income forces "not yet reached". Otherwise the income
        ' reaches the nishab when it is at least equal to it. For example, 72,000,000 against
        ' 6,240,000 shows "Sudah melebihi nishab".
        If NishabZakatProfesi > PendapatanBersihPerTahun Or PendapatanBersihPerTahun = 0.0 Then
            lbNishabStatusZakatProfesi.Text = "Belum melebihi nishab"
            lbNishabStatusZakatProfesi.ForeColor = Drawing.Color.Green
        Else
            lbNishabStatusZakatProfesi.Text = "Sudah melebihi nishab"
            lbNishabStatusZakatProfesi.ForeColor = Drawing.Color.Purple
        End If
    End Sub

    Private Sub btInfoNishabZakatInvestasi_Click(sender As Object, e As EventArgs) Handles btInfoNishabZakatInvestasi.Click
        ' Same pattern as the other info buttons, loading the investment-zakat explanation file.
        Dim fileText = GetTextData("\Data\NishabZakatInvestasi.txt")
        Dim dlg = New FormShowText(Me, Me.TCMAIN.SelectedTab.Text, fileText, False)
        dlg.Show()
        ChildForm = dlg
    End Sub

    Private Sub nudHargaBerasPerKgZakatInvestasi_ValueChanged(sender As Object, e As EventArgs) Handles nudHargaBerasPerKgZakatInvestasi.ValueChanged
        ' The investment nishab is 750 × rice price per kilogram, the same multiplier the gift
        ' report labels as its second nishab. For example, 12,000 per kg gives 9,000,000.
        txtNishabZakatInvestasi.Text = CCurrency.FormatDigitGrouping(750 * nudHargaBerasPerKgZakatInvestasi.Value, ",", ".")
    End Sub

End Class
