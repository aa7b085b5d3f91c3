' Event handlers keep the zakat calculator's derived read-only fields in step with the numeric
' inputs, writing every result as grouped text through CCurrency.FormatDigitGrouping. The text
' boxes double as shared state: trade wealth flows from the capital, profit and receivable inputs
' into txtTotalKekayaan and from debt and loss into txtTotalKerugian; their TextChanged events
' rebuild the net total by parsing that text back; the net total's TextChanged then sets the
' nishab status label. Radio-button pairs keep only one of two amount inputs editable. The info
' buttons load a data text file and open it in a FormShowText window held in ChildForm.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Members carry no explicit values, so Semua is 0 and LogamMulia is 4.
    ''' </summary>
    Private Enum EZakatType
        Semua
        ZakatFitrah
        Fidyah
        UangSimpanan
        LogamMulia
    End Enum

#Region "Zakat Hadiah"

    'Radiobuttons
    '--------------------------------------------------------------------------------
    Private Sub rbPenghasilanBersih_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPenghasilanBersih.CheckedChanged
        ' Checked is not read, so this pattern is applied whether the button became checked or
        ' unchecked.
        nudPenghasilanBersih.Enabled = True
        nudPenghasilanKotor.Enabled = False
    End Sub


    '--------------------------------------------------------------------------------
    Private Sub rbPenghasilanKotor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPenghasilanKotor.CheckedChanged
        nudPenghasilanBersih.Enabled = False
        nudPenghasilanKotor.Enabled = True
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudHargaEmas1GrZakatHadiah_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudHargaEmas1GrZakatHadiah.ValueChanged
        'Hitung nilai nishab zakat hadiah berupa emas murni. 85gr x harga emas 1 gram. 
        txtNishabEmasZakatHadiah.Text = CCurrency.FormatDigitGrouping(85 * nudHargaEmas1GrZakatHadiah.Value, ",", ".")
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudHargaBeras1KgZakatHadiah_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudHargaBeras1KgZakatHadiah.ValueChanged
        'Hitung nilai nishab zakat hadiah berupa beras/biji-bijian.
        'Nishab I: 520kg x harga beras 1 kg
        'Nishab II: 750kg x harga beras 1 kg 
        txtNishabZakatHadiah1.Text = CCurrency.FormatDigitGrouping(520 * nudHargaBeras1KgZakatHadiah.Value, ",", ".")
        ' Both rice-based thresholds follow the same price, e.g. 10,000 per kg gives 5,200,000 and
        ' 7,500,000.
        txtNishabZakatHadiah2.Text = CCurrency.FormatDigitGrouping(750 * nudHargaBeras1KgZakatHadiah.Value, ",", ".")
    End Sub

#End Region

#Region "Zakat Niaga"

    '--------------------------------------------------------------------------------
    Private Sub nudHargaEmas1GrZakatNiaga_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudHargaEmas1GrZakatNiaga.ValueChanged
        'Hitung nilai nishab zakat niaga berupa emas murni. 85gr x harga emas 1 gram. 
        txtNishabEmasZakatNiaga.Text = CCurrency.FormatDigitGrouping(85 * nudHargaEmas1GrZakatNiaga.Value, ",", ".")
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub Hitung_TotalKekayaan()
        'HITUNG TOTAL KEKAYAAN YANG DIZAKATI
        '======================================================================================================
        txtTotalKekayaan.Text = CCurrency.FormatDigitGrouping(nudModalDiputar.Value + nudKeuntungan.Value + nudPiutang.Value, ",", ".")
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudModalDiputar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudModalDiputar.ValueChanged
        ' Each of the three trade inputs reruns the full sum rather than adjusting by a
        ' difference, e.g. 1,000 + 200 + 50 writes 1,250, which then fires
        ' txtTotalKekayaan_TextChanged.
        Hitung_TotalKekayaan()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudKeuntungan_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudKeuntungan.ValueChanged
        Hitung_TotalKekayaan()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudPiutang_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPiutang.ValueChanged
        Hitung_TotalKekayaan()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub Hitung_TotalKerugian()
        'HITUNG TOTAL KERUGIAN YANG DIZAKATI
        '======================================================================================================
        txtTotalKerugian.Text = CCurrency.FormatDigitGrouping(nudHutang.Value + nudKerugian.Value, ",", ".")
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudHutang_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudHutang.ValueChanged
        ' Debt and loss follow the same full-recompute pattern; the written text fires
        ' txtTotalKerugian_TextChanged.
        Hitung_TotalKerugian()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudKerugian_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudKerugian.ValueChanged
        Hitung_TotalKerugian()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub Hitung_TotalKekayaanBersih()
        'HITUNG TOTAL KEKAYAAN BERSIH YANG DIZAKATI
        '======================================================================================================

        txtTotalKekayaanBersih.Text = CCurrency.FormatDigitGrouping( _
                                        (CCurrency.RemoveFormatDigitGrouping(txtTotalKekayaan.Text, ",") - _
                                       CCurrency.RemoveFormatDigitGrouping(txtTotalKerugian.Text, ",")), ",", ".")


    End Sub

    '--------------------------------------------------------------------------------
    Private Sub txtTotalKekayaan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalKekayaan.TextChanged
        ' The net figure is built from the formatted text of both totals, not from the inputs, so
        ' RemoveFormatDigitGrouping with "," must undo what FormatDigitGrouping wrote, e.g. 1,250
        ' minus 300 gives 950; losses above wealth yield a negative net.
        Hitung_TotalKekayaanBersih()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub txtTotalKerugian_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalKerugian.TextChanged
        Hitung_TotalKekayaanBersih()
    End Sub


#End Region

#Region "Zakat Jasa"
    ''' <summary>
    ''' Same one-of-two enabling as the income radio buttons: Checked is not read, so both handlers
    ''' apply their fixed pattern on check or uncheck.
    ''' </summary>
    Private Sub rbJasaKekayaan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbJasaKekayaan.CheckedChanged
        nudJasaKekayaan.Enabled = True
        nudJasaPendapatanBersih.Enabled = False
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub rbJasaPendapatanBersih_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbJasaPendapatanBersih.CheckedChanged
        nudJasaKekayaan.Enabled = False
        nudJasaPendapatanBersih.Enabled = True
    End Sub
#End Region

#Region "ZakatPertanian"


    '--------------------------------------------------------------------------------
    Private Sub btToolTipZakatPertanian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatPertanian.Click
        'TAMPILKAN DATA INFORMASI ZAKAT PERTANIAN
        '=======================================================================================================

        Dim strInput As String
        ' The path is passed as a relative string beginning with a backslash; how it resolves
        ' depends on GetTextData.
        strInput = GetTextData("\Data\Zakat Pertanian.txt")

        ' The window title comes from the selected tab of TCMAIN, so it matches the page the
        ' button sits on.
        Dim FormShowText As FormShowText = New FormShowText(Me, TCMAIN.SelectedTab.Text, strInput, False)
        FormShowText.Show()
        ' Each click creates a new window, and ChildForm is overwritten to point at the latest
        ' one.
        ChildForm = FormShowText


    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudHargaBeras1KgZakatPertanian_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudHargaBeras1KgZakatPertanian.ValueChanged
        'Hitung nilai nishab zakat pertanian.
        'Nishab: 750kg x harga beras 1 kg 
        txtNishabZakatPertanian.Text = CCurrency.FormatDigitGrouping(750 * nudHargaBeras1KgZakatPertanian.Value, ",", ".")

        'Nilai nishab zakat dalam satuan kg
        Hitung_NishabZakatPertanian()

    End Sub

    '--------------------------------------------------------------------------------
    Private Sub Hitung_NishabZakatPertanian()
        'Untuk menghitung nishab zakat dalam satuan kg
        '================================================================
        Dim dblHargaBeras1KgZakatPertanian As Double = nudHargaBeras1KgZakatPertanian.Value
        ' The kg nishab converts the rice-based 750 kg threshold into this crop's weight: rice
        ' price divided by crop price times 750, e.g. 10,000 / 5,000 * 750 gives 1,500 kg.
        Dim dblHargaHasilPertanianPerKg As Double = nudHargaHasilPertanianPerKg.Value
        ' The values are Doubles, so a crop price of 0 gives infinity (or NaN if both are 0)
        ' instead of an exception; the result is rounded to two decimals before formatting.
        txtNishabZakatHasilPertanianDlmKg.Text = CCurrency.FormatDigitGrouping(Math.Round((dblHargaBeras1KgZakatPertanian / dblHargaHasilPertanianPerKg * 750), 2), ",", ".")

    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudHargaHasilPertanianPerKg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudHargaHasilPertanianPerKg.ValueChanged
        ' The kg nishab is refreshed here; the crop value in currency is recomputed by
        ' nudHasilPertanianDlmKg_ValueChanged, which handles this price too.
        Hitung_NishabZakatPertanian()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub nudHasilPertanianDlmKg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudHasilPertanianDlmKg.ValueChanged, nudHargaHasilPertanianPerKg.ValueChanged
        'Hitung Hasil Pertanian Dalam Mata Uang
        txtHasilPertanianDlmMataUang.Text = CCurrency.FormatDigitGrouping(nudHasilPertanianDlmKg.Value * nudHargaHasilPertanianPerKg.Value, ",", ".")
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub btHitungZakatPertanian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHitungZakatPertanian.Click

        ' The zakat amount itself is computed only on this click, while the nishab and crop-value
        ' fields update as soon as an input changes.
        Hitung_ZakatPertanian()

    End Sub

#End Region

#Region "ZakatTernak"


    '--------------------------------------------------------------------------------
    Private Sub btToolTipZakatTernak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatTernak.Click
        'TAMPILKAN DATA INFORMASI ZAKAT TERNAK
        '=======================================================================================================
        Dim strInput As String
        ' Same flow as the farming info button: the file text is shown in a new FormShowText
        ' titled with the current tab, and ChildForm now points to it.
        strInput = GetTextData("\Data\Zakat Ternak.txt")

        Dim FormShowText As FormShowText = New FormShowText(Me, TCMAIN.SelectedTab.Text, strInput, False)
        FormShowText.Show()
        ChildForm = FormShowText
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub rtbZakatTernak_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
#End Region

    ''' <summary>
    ''' This is the last step of the trade chain: an input change updates a total, which updates the
    ''' net total, which fires this handler. It also runs when the nishab text changes, so the
    ''' status follows a new gold price too.
    ''' </summary>
    Private Sub txtTotalKekayaanBersih_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalKekayaanBersih.TextChanged, txtNishabEmasZakatNiaga.TextChanged
        ' The nishab is read back from the text written by nudHargaEmas1GrZakatNiaga_ValueChanged,
        ' which is 85 times the gold price per gram.
        Dim dblNishab As Double = CCurrency.RemoveFormatDigitGrouping(txtNishabEmasZakatNiaga.Text, ",")
        Dim dblTotalKekayaanBersih As Double

        ' This text exists only after Hitung_TotalKekayaanBersih has formatted it, so it is parsed
        ' with the same "," separator.
        dblTotalKekayaanBersih = CCurrency.RemoveFormatDigitGrouping(txtTotalKekayaanBersih.Text, ",")

        ' A net of 0 always counts as below, even when the nishab is also 0; a net exactly equal
        ' to a nonzero nishab counts as reached. E.g. gold at 1,000,000 gives a nishab of
        ' 85,000,000, so a net of 90,000,000 shows the purple "Sudah" text.
        If dblNishab > dblTotalKekayaanBersih Or dblTotalKekayaanBersih = 0 Then
            lbStatusNishabZakatNiaga.Text = "Belum melebihi nishab"
            lbStatusNishabZakatNiaga.ForeColor = Color.Green
        Else
            lbStatusNishabZakatNiaga.Text = "Sudah melebihi nishab"
            lbStatusNishabZakatNiaga.ForeColor = Color.Purple
        End If
    End Sub

End Class
