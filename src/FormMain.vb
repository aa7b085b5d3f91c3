' FormMain is a zakat calculator window with four calculations: zakat fitrah and fidyah, zakat
' maal, zakat profesi and zakat investasi. On load it fills a rich text box with a zakat ternak
' table read from an RTF file beside the executable. Each info button reads a text file from the
' same Data folder and opens it in a non-modal FormShowText window; that window is stored in
' ChildForm, which the Activated handler keeps in front. Each Hitung_ method follows the same
' order of steps. It replaces its result tab's content with a fresh read-only UCRichText and
' selects that tab. It then reads inputs from the form's controls, computes the amounts and builds
' a report in a StringBuilder with CCurrency digit grouping. Finally it colours the leading result
' lines bold blue by counting characters, so the line layout of each report and its highlight
' length must change together.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "SHARED METHODS-----------------------------------------------------------"

    ''' <summary>
    ''' Runs whenever the main form becomes active, so clicking back onto it brings the last opened
    ''' text window forward again.
    ''' </summary>
    Private Sub FormMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' ChildForm holds only the most recent window opened by an info button, because each
        ' button overwrites it; earlier windows are not brought forward here.
        If ChildForm IsNot Nothing Then
            'agar terus berada paling atas, supaya bisa tetap terlihat meskipun form Main dibawanya
            'nilai false-nya tidak berpengaruh ke apa-apa
            'mekanismenya adalah : supaya formChild ter-topmost terus, tiap child component Tool Tip di-show,..
            'di-set Enabled = true -> BringToFront() -> set Enabled = false. 
            If ChildForm.Enabled = False Then
                ChildForm.Enabled = True
                ChildForm.BringToFront()
                ChildForm.Enabled = False
            Else
                ' When the child is enabled, Activate gives it focus, which takes activation away
                ' from the main form that was just activated.
                ChildForm.Activate()
            End If
        End If

    End Sub

#End Region

#Region "MENU ZAKAT FITRAH--------------------------------------------------------"

    ''' <summary>
    ''' The relative path starts with a backslash because it is joined to the executable's folder by
    ''' plain string concatenation, giving "&lt;exe folder&gt;\Data\Tabel Zakat Ternak.rtf".
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim RelTabelZakatTernak As String = "\Data\Tabel Zakat Ternak.rtf"
        Dim AbsTableZakatTernak As String = ""
        ''----
        AbsTableZakatTernak = IO.Directory.GetParent(Application.ExecutablePath).FullName & RelTabelZakatTernak
        ' LoadFile(String) reads the file as RTF. The call is not wrapped in a Try, so any
        ' exception it raises propagates out of the Load handler.
        rtbZakatTernak.LoadFile(AbsTableZakatTernak)

    End Sub

    Private Sub btExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExit.Click
        ' Application.Exit closes every open form of the application, including any FormShowText
        ' windows still on screen.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Builds the absolute path the same way as the Load handler, so FileName must begin with a
    ''' backslash; the file is read in full on every call, with nothing cached.
    ''' </summary>
    Private Function GetTextData(ByVal FileName As String) As String

        Dim AbsPathFile As String = ""
        '-----
        AbsPathFile = IO.Directory.GetParent(Application.ExecutablePath).FullName & FileName
        ' ReadAllText detects the encoding from a byte order mark and otherwise reads as UTF-8; a
        ' missing file throws here and is not caught.
        Return IO.File.ReadAllText(AbsPathFile)
    End Function

    ''' <summary>
    ''' Every info button uses the same steps. It reads a text file, opens a FormShowText owned by
    ''' this form and titled with the currently selected main tab's caption, then records it as
    ''' ChildForm.
    ''' </summary>
    Private Sub btToolTipZakatFitrah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatFitrah.Click

        Dim data As String = GetTextData("\Data\Zakat Fitrah.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        ' Show, not ShowDialog, so the main form stays usable while the text window is open; that
        ' is why the Activated handler has to keep it visible.
        fm.Show()
        ' Assigned after Show, so ChildForm only ever points to a window that has already been
        ' displayed.
        ChildForm = fm

    End Sub

    Private Sub btToolTipZakatMaal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatMaal.Click

        Dim data As String = GetTextData("\Data\Zakat Maal.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        fm.Show()
        ChildForm = fm

    End Sub

    Private Sub btToolTipZakatProfesi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatProfesi.Click

        Dim data As String = GetTextData("\Data\Zakat Profesi.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        fm.Show()
        ChildForm = fm

    End Sub

    Private Sub btToolTipZakatUangSimpanan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatUangSimpanan.Click

        Dim data As String = GetTextData("\Data\Zakat Uang Simpanan.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        fm.Show()
        ChildForm = fm


    End Sub

    Private Sub btToolTipZakatEmasPerak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatEmasPerak.Click

        Dim data As String = GetTextData("\Data\Zakat Emas Perak.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        fm.Show()
        ChildForm = fm

    End Sub

    Private Sub btToolTipZakatInvestasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatInvestasi.Click

        Dim data As String = GetTextData("\Data\Zakat Investasi.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        fm.Show()
        ChildForm = fm

    End Sub

    Private Sub btToolTipZakatHadiah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatHadiah.Click

        Dim data As String = GetTextData("\Data\Zakat Hadiah dan Sejenisnya.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        fm.Show()
        ChildForm = fm

    End Sub

    Private Sub btToolTipZakatPerniagaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btToolTipZakatPerniagaan.Click

        ' The file name is used verbatim, spaces and hyphen included, so it must match the file in
        ' the Data folder exactly.
        Dim data As String = GetTextData("\Data\Zakat Perniagaan-Zakat Perdagangan.txt")
        Dim fm As New FormShowText(Me, TCMAIN.SelectedTab.Text, data, False)
        fm.Show()
        ChildForm = fm


    End Sub

    ''' <summary>
    ''' TipeZakat selects zakat fitrah, fidyah or both (Semua). Any other value exits after the
    ''' result tab has already been reset, leaving an empty text box. Example: rice price 10,000 per
    ''' liter, 4 people and 3 missed days gives fitrah 3.5 x 10,000 x 4 = 140,000 and fidyah 3.5 x
    ''' 10,000 x 3 = 105,000.
    ''' </summary>
    Private Sub Hitung_ZakatFitrahFidyah(ByVal TipeZakat As EZakatType)
        '======================================
        '=== PROSES PERHITUNGAN ZAKAT FITRAH
        '======================================

        'init tampilan tab hasil
        If tpResultZakatFitrahFidyah.HasChildren Then tpResultZakatFitrahFidyah.Controls(0).Dispose()
        ' Disposing the first child also removes it from the tab page; Clear then drops anything
        ' left, so each calculation starts with a fresh result control.
        tpResultZakatFitrahFidyah.Controls.Clear()
        Dim uc As New UCRichText(vbLf & vbLf, False, Nothing, "", Nothing, Nothing)
        uc.Parent = tpResultZakatFitrahFidyah
        uc.Dock = DockStyle.Fill
        uc.txtContent.ReadOnly = True
        ' Switches to the result tab before the text is filled, so the user sees the output as
        ' soon as the method returns.
        tcZakatFitrah.SelectedTab = tpResultZakatFitrahFidyah

        '===declaration
        Dim HargaBeras As Double
        Dim JumlahOrang As Integer
        Dim JumlahHari As Integer
        '==
        Dim ZakatFitrah As Double
        Dim ZakatFidyah As Double

        '===init value
        HargaBeras = nudHargaBerasPerLiter.Value
        ' NumericUpDown.Value is Decimal; the implicit conversion to Integer rounds if the control
        ' allows fractional input.
        JumlahOrang = nudJumlahOrang.Value
        JumlahHari = nudJumlahHari.Value

        '===calc
        ZakatFitrah = 3.5 * HargaBeras * JumlahOrang
        ' Both amounts are computed regardless of TipeZakat; the formatting branches decide which
        ' ones are shown.
        ZakatFidyah = 3.5 * HargaBeras * JumlahHari

        '======== FORMAT OUTPUT =========

        Dim sbData As New Text.StringBuilder
        '---
        If TipeZakat = EZakatType.ZakatFitrah Then

            ' For a single type the header is one line. For Semua it is four lines (fitrah,
            ' fidyah, blank, total), and the highlight step below relies on that count.
            sbData.Append("Jumlah Zakat Fitrah yang harus dikeluarkan adalah : " & _
            CCurrency.FormatDigitGrouping(ZakatFitrah, ",", ".") & vbCrLf)

        ElseIf TipeZakat = EZakatType.Fidyah Then

            sbData.Append("Jumlah Fidyah yang harus dikeluarkan adalah : " & _
            CCurrency.FormatDigitGrouping(ZakatFidyah, ",", ".") & vbCrLf)

        ElseIf TipeZakat = EZakatType.Semua Then

            sbData.Append("Jumlah Zakat Fitrah yang harus dikeluarkan adalah : " & _
            CCurrency.FormatDigitGrouping(ZakatFitrah, ",", ".") & vbCrLf)

            sbData.Append("Jumlah Fidyah yang harus dikeluarkan adalah : " & _
            CCurrency.FormatDigitGrouping(ZakatFidyah, ",", ".") & vbCrLf)

            sbData.Append(vbCrLf)
            sbData.Append("Jumlah Zakat Fitrah dan Fidyah adalah : " & _
           CCurrency.FormatDigitGrouping(ZakatFitrah + ZakatFidyah, ",", "."))

        Else
            ' Leaves the freshly created, empty result control in place.
            Exit Sub
        End If


        '---
        sbData.Append(vbCrLf)
        sbData.Append(vbCrLf)
        sbData.Append("------- PROSES PERHITUNGAN -------" & vbCrLf)

        '---
        sbData.Append(vbCrLf)
        ' Or is used instead of OrElse, which is harmless here because both sides are simple enum
        ' comparisons. For Semua both detail sections are written.
        If TipeZakat = EZakatType.ZakatFitrah Or TipeZakat = EZakatType.Semua Then

            sbData.Append(">> Perhitungan Zakat Fitrah <<" & vbCrLf)
            sbData.Append("Harga Beras Per Liter = " & CCurrency.FormatDigitGrouping(HargaBeras, ",", ".") & vbCrLf)
            sbData.Append("Jumlah orang = " & JumlahOrang & vbCrLf)

            sbData.Append(vbCrLf)
            sbData.Append("Jumlah Zakat Fitrah yang harus dikeluarkan adalah" & vbCrLf)
            sbData.Append("= 3.5 x Harga Beras per Liter x Jumlah Orang" & vbCrLf)

            sbData.Append("= 3.5 x " & CCurrency.FormatDigitGrouping(HargaBeras, ",", ".") & " x " & JumlahOrang & vbCrLf)

            sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatFitrah, ",", "."))

            sbData.Append(vbCrLf)
            sbData.Append(vbCrLf)
        End If

        '---
        If (TipeZakat = EZakatType.Fidyah Or TipeZakat = EZakatType.Semua) Then

            sbData.Append(">> Perhitungan Fidyah <<" & vbCrLf)

            sbData.Append("Harga Beras Per Liter = " & CCurrency.FormatDigitGrouping(HargaBeras, ",", ".") & vbCrLf)
            sbData.Append("Jumlah hari tidak berpuasa = " & JumlahHari & vbCrLf)

            sbData.Append(vbCrLf)
            sbData.Append("Jumlah Fidyah yang harus dikeluarkan adalah" & vbCrLf)
            sbData.Append("= 3.5 x Harga Beras per Liter x Jumlah Hari Tidak Berpuasa" & vbCrLf)

            sbData.Append("= 3.5 x " & CCurrency.FormatDigitGrouping(HargaBeras, ",", ".") & " x " & JumlahHari & vbCrLf)

            sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatFidyah, ",", "."))
            sbData.Append(vbCrLf)
            sbData.Append(vbCrLf)

        End If

        '======== END OF FORMAT OUTPUT =========
        uc.txtContent.Text = sbData.ToString

        '--formatting
        If uc.txtContent.Lines.Length > 0 Then
            ' A single type highlights only the first line's text. Semua highlights four lines
            ' plus 4 characters, because RichTextBox keeps each line break as one character.
            ' Example: header lines of 60, 55, 0 and 50 characters select 169 characters.
            If TipeZakat <> EZakatType.Semua Then
                uc.txtContent.Select(0, uc.txtContent.Lines(0).Length)
            Else
                uc.txtContent.Select(0, uc.txtContent.Lines(0).Length + uc.txtContent.Lines(1).Length + uc.txtContent.Lines(2).Length + uc.txtContent.Lines(3).Length + 4)
            End If
            ' The bold font is built from the text box's own font so only the style changes;
            ' Select(0, 0) then clears the selection and puts the caret at the start.
            uc.txtContent.SelectionFont = New Font(uc.txtContent.Font, FontStyle.Bold)
            uc.txtContent.SelectionColor = Color.Blue
            uc.txtContent.Select(0, 0)
        End If

    End Sub


#End Region

#Region "MENU ZAKAT MAAL----------------------------------------------------------"

    ''' <summary>
    ''' Totals are parsed back from the formatted total text boxes rather than summed here from the
    ''' individual inputs. Each amount is 2.5% of its total and is shown as 0 when the total is
    ''' below the nishab. Example: savings 100,000,000 against a nishab of 85,000,000 gives
    ''' 2,500,000.
    ''' </summary>
    Private Sub Hitung_ZakatMaal(ByVal TipeZakat As EZakatType)
        '======================================
        '=== PROSES PERHITUNGAN ZAKAT MAAL
        '======================================

        'init tampilan tab hasil
        If tpResultZakatMaal.HasChildren Then tpResultZakatMaal.Controls(0).Dispose()
        tpResultZakatMaal.Controls.Clear()
        Dim uc As New UCRichText(vbLf & vbLf, False, Nothing, "", Nothing, Nothing)
        uc.Parent = tpResultZakatMaal
        uc.Dock = DockStyle.Fill
        uc.txtContent.ReadOnly = True
        tcZakatMaal.SelectedTab = tpResultZakatMaal

        '===declaration
        Dim TotalUangSimpanan As Double
        Dim TotalLogamMulia As Double
        Dim Nishab As Double
        '===
        Dim ZakatUangSimpanan As Double
        Dim ZakatLogamMulia As Double
        '===init value
        TotalUangSimpanan = CCurrency.RemoveFormatDigitGrouping(txtJumlahTotalUangSimpanan.Text, ",")
        TotalLogamMulia = CCurrency.RemoveFormatDigitGrouping(txtJumlahTotalLogamMulia.Text, ",")
        Nishab = CCurrency.RemoveFormatDigitGrouping(txtNishabEmas.Text, ",")
        '===calc
        ZakatUangSimpanan = 0.025 * TotalUangSimpanan
        ' Both amounts are computed even when the total is below the nishab; only the report shows
        ' 0 in that case.
        ZakatLogamMulia = 0.025 * TotalLogamMulia

        '======== FORMAT OUTPUT =========
        '--description of header
        Dim sbData As New Text.StringBuilder
        If TipeZakat = EZakatType.UangSimpanan Then
            ' The comparison is strict, so a total exactly equal to the nishab is treated as
            ' reaching it.
            If Nishab > TotalUangSimpanan Then
                sbData.Append("Jumlah Zakat Uang Simpanan yang harus dikeluarkan adalah : 0" & vbCrLf)
            Else
                sbData.Append("Jumlah Zakat Uang Simpanan yang harus dikeluarkan adalah : " & _
                CCurrency.FormatDigitGrouping(ZakatUangSimpanan, ",", ".") & vbCrLf)
            End If
        ElseIf TipeZakat = EZakatType.LogamMulia Then
            If Nishab > TotalLogamMulia Then
                sbData.Append("Jumlah Zakat Logam Mulia yang harus dikeluarkan adalah : 0" & vbCrLf)
            Else
                sbData.Append("Jumlah Zakat Logam Mulia yang harus dikeluarkan adalah : " & _
                CCurrency.FormatDigitGrouping(ZakatLogamMulia, ",", ".") & vbCrLf)
            End If
        ElseIf TipeZakat = EZakatType.Semua Then
            ' Semua compares the nishab with the combined total, while the detail sections below
            ' compare each part on its own. With savings 50,000,000, metal 40,000,000 and nishab
            ' 85,000,000, the header shows 1,250,000 and 1,000,000 (total 2,250,000), and each
            ' detail section prints "= 0".
            If Nishab > (TotalUangSimpanan + TotalLogamMulia) Then
                sbData.Append("Jumlah Zakat Maal (Uang Simpanan dan Logam Mulia) adalah : 0")
            Else
                sbData.Append("Jumlah Zakat Uang Simpanan yang harus dikeluarkan adalah : " & _
                CCurrency.FormatDigitGrouping(ZakatUangSimpanan, ",", ".") & vbCrLf)

                sbData.Append("Jumlah Zakat Logam Mulia yang harus dikeluarkan adalah : " & _
                CCurrency.FormatDigitGrouping(ZakatLogamMulia, ",", ".") & vbCrLf)

                sbData.Append(vbCrLf)
                sbData.Append("Jumlah Zakat Maal (Uang Simpanan dan Logam Mulia) adalah : " & _
                CCurrency.FormatDigitGrouping(ZakatUangSimpanan + ZakatLogamMulia, ",", "."))
            End If
        Else
            Exit Sub
        End If
        '--
        sbData.Append(vbCrLf)
        sbData.Append(vbCrLf)
        sbData.Append("------- PROSES PERHITUNGAN -------" & vbCrLf)

        '--show nishab
        sbData.Append(vbCrLf)
        ' The nishab line is written for every type, so the report always states the threshold it
        ' compared against.
        sbData.Append("Jumlah Nishab : " & CCurrency.FormatDigitGrouping(Nishab, ",", ".") & vbCrLf)


        '--description for zakat uang simpanan
        sbData.Append(vbCrLf)
        If TipeZakat = EZakatType.UangSimpanan Or TipeZakat = EZakatType.Semua Then

            sbData.Append(">> Perhitungan Zakat Uang Simpanan <<" & vbCrLf)
            ' These lines list the raw NumericUpDown inputs, while the total line below uses the
            ' value parsed from txtJumlahTotalUangSimpanan.
            sbData.Append("Jumlah Uang Tunai = " & CCurrency.FormatDigitGrouping(nudJumlahUangTunai.Value, ",", ".") & vbCrLf)
            sbData.Append("Jumlah Uang Tabungan = " & CCurrency.FormatDigitGrouping(nudJumlahUangTabungan.Value, ",", ".") & vbCrLf)
            sbData.Append("Jumlah Uang Deposito = " & CCurrency.FormatDigitGrouping(nudJumlahUangDeposito.Value, ",", ".") & vbCrLf)
            sbData.Append("Jumlah Piutang = " & CCurrency.FormatDigitGrouping(nudJumlahPiutang.Value, ",", ".") & vbCrLf)
            sbData.Append("Jumlah Lain-Lain (Seperti saham,obligasi,dll) = " & CCurrency.FormatDigitGrouping(nudJumlahUangSimpananDll.Value, ",", ".") & vbCrLf)

            sbData.Append("Sehingga, Total Uang Simpanan = " & CCurrency.FormatDigitGrouping(TotalUangSimpanan, ",", ".") & vbCrLf)

            '-------------
            sbData.Append(vbCrLf)
            ' Same strict comparison as the header, so the verdict line and the header agree for a
            ' single-type report.
            If Nishab > TotalUangSimpanan Then
                sbData.Append("Jumlah Nishab > Total Uang Simpanan = Belum melebihi nishab" & vbCrLf)
            Else
                sbData.Append("Jumlah Nishab <= Total Uang Simpanan = Sudah melebihi nishab" & vbCrLf)
            End If

            '-------------
            sbData.Append(vbCrLf)
            sbData.Append("Jumlah Zakat Uang Simpanan yang harus dikeluarkan adalah" & vbCrLf)
            If Nishab > TotalUangSimpanan Then
                sbData.Append("= 0")
            Else
                sbData.Append("= 2.5% x Jumlah Uang Simpanan" & vbCrLf)
                sbData.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(TotalUangSimpanan, ",", ".") & vbCrLf)
                sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatUangSimpanan, ",", "."))
            End If

            sbData.Append(vbCrLf)
            sbData.Append(vbCrLf)

        End If

        '--description for zakat logam mulia
        If TipeZakat = EZakatType.LogamMulia Or TipeZakat = EZakatType.Semua Then

            sbData.Append(">> Perhitungan Zakat Logam Mulia <<" & vbCrLf)

            ' The gold and silver currency values are copied from their text boxes verbatim,
            ' without reformatting.
            sbData.Append("Jumlah Emas = " & nudJumlahEmasDlmGr.Value & " gr = " & txtJumlahEmasDlmMataUang.Text & vbCrLf)

            sbData.Append("Jumlah Perak = " & nudJumlahPerakDlmGr.Value & " gr = " & txtJumlahPerakDlmMataUang.Text & vbCrLf)

            sbData.Append("Jumlah Lain-Lain (Seperti platina,berlian,dll) = " & CCurrency.FormatDigitGrouping(nudJumlahLogamMuliaDll.Value, ",", ".") & vbCrLf)

            sbData.Append("Sehingga, Total Logam Mulia (Dlm Mata Uang)= " & CCurrency.FormatDigitGrouping(TotalLogamMulia, ",", ".") & vbCrLf)

            '-------------
            sbData.Append(vbCrLf)
            If Nishab > TotalLogamMulia Then
                sbData.Append("Jumlah Nishab > Total Logam Mulia = Belum melebihi nishab" & vbCrLf)
            Else
                sbData.Append("Jumlah Nishab <= Total Logam Mulia = Sudah melebihi nishab" & vbCrLf)
            End If


            '-------------
            sbData.Append(vbCrLf)
            sbData.Append("Jumlah Zakat Logam Mulia yang harus dikeluarkan adalah" & vbCrLf)
            If Nishab > TotalLogamMulia Then
                sbData.Append("= 0")
            Else
                sbData.Append("= 2.5% x Jumlah Logam Mulia (Dlm Mata Uang)" & vbCrLf)
                sbData.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(TotalLogamMulia, ",", ".") & vbCrLf)
                sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatLogamMulia, ",", "."))
            End If

            sbData.Append(vbCrLf)
            sbData.Append(vbCrLf)

        End If

        '--summary of all
        If TipeZakat = EZakatType.Semua Then
            ' Summary for Semua only, using the combined total that was also checked in the
            ' header.
            sbData.Append("Total Maal/Harta (Uang Simpanan dan Logam Mulia) adalah = " & CCurrency.FormatDigitGrouping(TotalUangSimpanan + TotalLogamMulia, ",", ".") & vbCrLf)

            If Nishab > (TotalUangSimpanan + TotalLogamMulia) Then
                sbData.Append("Jumlah Nishab > Total Maal/Harta = Belum melebihi nishab" & vbCrLf)
                sbData.Append(vbCrLf)
                sbData.Append("Jumlah Zakat Maal/Harta yang harus dikeluarkan adalah" & vbCrLf)
                sbData.Append("= 0" & vbCrLf)
            Else
                sbData.Append("Jumlah Nishab <= Total Maal/Harta = Sudah melebihi nishab" & vbCrLf)
                sbData.Append(vbCrLf)
                sbData.Append("Jumlah Zakat Maal/Harta yang harus dikeluarkan adalah" & vbCrLf)
                sbData.Append("= 2.5% x Jumlah Harta" & vbCrLf)
                ' The base amount shown is txtTotalHarta's text as displayed, while the result on
                ' the next line is recomputed from the two parsed totals.
                sbData.Append("= 2.5% x " & txtTotalHarta.Text & vbCrLf)
                sbData.Append("= " & CCurrency.FormatDigitGrouping(0.025 * (TotalUangSimpanan + TotalLogamMulia), ",", "."))
            End If
        End If
        '======== END OF FORMAT OUTPUT =========

        uc.txtContent.Text = sbData.ToString

        '--formatting
        If uc.txtContent.Lines.Length > 0 Then
            ' For a single type the header is one line, in both the above-nishab and below-nishab
            ' branches, and so is the below-nishab Semua header.
            If TipeZakat <> EZakatType.Semua Or Nishab > (TotalUangSimpanan + TotalLogamMulia) Then
                ' One header line: either a single type, or Semua below the nishab, whose header
                ' has no trailing line break.
                uc.txtContent.Select(0, uc.txtContent.Lines(0).Length)
            Else
                ' Semua above the nishab has the same four-line header layout as the fitrah
                ' report, so it uses the same length plus 4 line-break characters.
                uc.txtContent.Select(0, uc.txtContent.Lines(0).Length + uc.txtContent.Lines(1).Length + uc.txtContent.Lines(2).Length + uc.txtContent.Lines(3).Length + 4)
            End If
            uc.txtContent.SelectionFont = New Font(uc.txtContent.Font, FontStyle.Bold)
            uc.txtContent.SelectionColor = Color.Blue
            uc.txtContent.Select(0, 0)
        End If

    End Sub


#End Region

#Region "MENU ZAKAT PROFESI-------------------------------------------------------"

    ''' <summary>
    ''' The nishab is checked against yearly net income only; when it is not reached, both the
    ''' monthly and yearly amounts are 0. Example: 10,000,000 per month and 120,000,000 per year
    ''' against a nishab of 80,000,000 give 250,000 monthly and 3,000,000 yearly.
    ''' </summary>
    Private Sub Hitung_ZakatProfesi()
        '======================================
        '=== PROSES PERHITUNGAN ZAKAT PROFESI
        '======================================

        'init tampilan tab hasil
        If tpResultZakatProfesi.HasChildren Then tpResultZakatProfesi.Controls(0).Dispose()
        tpResultZakatProfesi.Controls.Clear()
        Dim uc As New UCRichText(vbLf & vbLf, False, Nothing, "", Nothing, Nothing)
        uc.Parent = tpResultZakatProfesi
        uc.Dock = DockStyle.Fill
        uc.txtContent.ReadOnly = True
        tcZakatProfesi.SelectedTab = tpResultZakatProfesi

        '===declaration
        Dim HargaBeras As Double
        Dim Nishab As Double
        Dim PendapatanBersihPerBulan As Double
        Dim PendapatanBersihPerTahun As Double
        '===
        Dim ZakatProfesiPerBulan As Double
        Dim ZakatProfesiPerTahun As Double

        '===init value
        HargaBeras = nudHargaBeras1kg.Value
        ' The nishab and both incomes are parsed from text boxes with the "," grouping removed, so
        ' those boxes must hold numbers in that format.
        Nishab = CCurrency.RemoveFormatDigitGrouping(txtNishabZakatProfesi.Text, ",")
        PendapatanBersihPerBulan = CCurrency.RemoveFormatDigitGrouping(txtPendapatanBersihPerBulan.Text, ",")
        PendapatanBersihPerTahun = CCurrency.RemoveFormatDigitGrouping(txtPendapatanBersihPerTahun.Text, ",")

        '===calc
        ZakatProfesiPerBulan = IIf(Nishab > PendapatanBersihPerTahun, 0, 0.025 * PendapatanBersihPerBulan)
        ' IIf evaluates both branches and returns Object, which is converted back to Double; the
        ' monthly figure uses the yearly test as well.
        ZakatProfesiPerTahun = IIf(Nishab > PendapatanBersihPerTahun, 0, 0.025 * PendapatanBersihPerTahun)


        '======== FORMAT OUTPUT =========

        Dim sbData As New Text.StringBuilder

        '--short result
        sbData.Append("Jumlah Zakat Profesi (Per Bulan) yang harus dikeluarkan adalah : " & _
        CCurrency.FormatDigitGrouping(ZakatProfesiPerBulan, ",", ".") & vbCrLf)
        ' Two header lines, one per period. The highlight step selects both of them.
        sbData.Append("Jumlah Zakat Profesi (Per Tahun) yang harus dikeluarkan adalah : " & _
        CCurrency.FormatDigitGrouping(ZakatProfesiPerTahun, ",", ".") & vbCrLf)
        '---
        sbData.Append(vbCrLf)
        sbData.Append(vbCrLf)
        'process
        sbData.Append("------- PROSES PERHITUNGAN -------" & vbCrLf)

        sbData.Append(vbCrLf)
        sbData.Append(">> Perhitungan Zakat Profesi <<" & vbCrLf)
        sbData.Append("Harga Beras Per Kg = " & CCurrency.FormatDigitGrouping(HargaBeras, ",", ".") & vbCrLf)
        sbData.Append("Jumlah pendapatan bersih per bulan = " & CCurrency.FormatDigitGrouping(PendapatanBersihPerBulan, ",", ".") & vbCrLf)
        sbData.Append("Jumlah pendapatan bersih per tahun = " & CCurrency.FormatDigitGrouping(PendapatanBersihPerTahun, ",", ".") & vbCrLf)

        sbData.Append(vbCrLf)
        If Nishab > PendapatanBersihPerTahun Then
            sbData.Append("Jumlah Nishab > Pendapatan Bersih per Tahun = Belum melebihi nishab" & vbCrLf)
        Else
            sbData.Append("Jumlah Nishab <= Pendapatan Bersih per Tahun = Sudah melebihi nishab" & vbCrLf)
        End If


        '--perhitungan per bulan
        sbData.Append(vbCrLf)
        sbData.Append("Jumlah Zakat Profesi (Per Bulan) yang harus dikeluarkan adalah" & vbCrLf)
        ' Same yearly test as the calculation, so the "= 0" lines appear exactly when the computed
        ' amounts are 0.
        If Nishab > PendapatanBersihPerTahun Then
            sbData.Append("= 0" & vbCrLf)
        Else
            sbData.Append("= 2.5% x Pendapatan Bersih per Bulan" & vbCrLf)
            sbData.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(PendapatanBersihPerBulan, ",", ".") & vbCrLf)
            sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatProfesiPerBulan, ",", "."))
        End If
        '--perhitungan per tahun
        sbData.Append(vbCrLf)
        sbData.Append(vbCrLf)
        sbData.Append("Jumlah Zakat Profesi (Per Tahun) yang harus dikeluarkan adalah" & vbCrLf)
        If Nishab > PendapatanBersihPerTahun Then
            sbData.Append("= 0" & vbCrLf)
        Else
            sbData.Append("= 2.5% x Pendapatan Bersih per Tahun" & vbCrLf)
            sbData.Append("= 2.5% x " & CCurrency.FormatDigitGrouping(PendapatanBersihPerTahun, ",", ".") & vbCrLf)
            sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatProfesiPerTahun, ",", "."))
        End If

        '--text pemilihan
        sbData.Append(vbCrLf)
        sbData.Append(vbCrLf)
        ' The closing note has no trailing line break, so the text ends on its last sentence.
        sbData.Append("Catatan :" & vbCrLf & _
        "Jika zakat sudah dikeluarkan tiap bulannya, maka perhitungan zakat per tahun tidak perlu dikeluarkan lagi." & vbCrLf & _
        "Dipilih salah satu cara pembayaran per bulan atau per tahun")

        '======== END OF FORMAT OUTPUT =========

        uc.txtContent.Text = sbData.ToString

        '--formatting
        If uc.txtContent.Lines.Length > 0 Then
            ' Selects the two header lines plus their 2 line-break characters; adding header lines
            ' would require changing this length.
            uc.txtContent.Select(0, uc.txtContent.Lines(0).Length + uc.txtContent.Lines(1).Length + 2)
            uc.txtContent.SelectionFont = New Font(uc.txtContent.Font, FontStyle.Bold)
            uc.txtContent.SelectionColor = Color.Blue
            uc.txtContent.Select(0, 0)
        End If

    End Sub


#End Region

#Region "MENU ZAKAT INVESTASI-----------------------------------------------------"

    ''' <summary>
    ''' The income comes from the net or gross input, depending on the radio button. The zakat is 0
    ''' below the nishab, otherwise 10% of net or 5% of gross income. Example: gross income
    ''' 100,000,000 against a nishab of 80,000,000 gives 5,000,000.
    ''' </summary>
    Private Sub Hitung_ZakatInvestasi()
        '======================================
        '=== PROSES PERHITUNGAN ZAKAT INVESTASI
        '======================================

        'init tampilan tab hasil
        If tpResultZakatInvestasi.HasChildren Then tpResultZakatInvestasi.Controls(0).Dispose()
        tpResultZakatInvestasi.Controls.Clear()
        Dim uc As New UCRichText(vbLf & vbLf, False, Nothing, "", Nothing, Nothing)
        uc.Parent = tpResultZakatInvestasi
        uc.Dock = DockStyle.Fill
        uc.txtContent.ReadOnly = True
        tcZakatInvestasi.SelectedTab = tpResultZakatInvestasi

        '===declaration
        Dim HargaBerasPerKg As Double
        Dim Nishab As Double
        Dim Penghasilan As Double
        '===
        Dim ZakatInvestasi As Double

        '===init value
        HargaBerasPerKg = nudHargaBerasPerKgZakatInvestasi.Value
        ' The nishab is parsed from the formatted text box, while the income comes straight from a
        ' NumericUpDown.
        Nishab = CCurrency.RemoveFormatDigitGrouping(txtNishabZakatInvestasi.Text, ",")
        ' IIf returns Object holding the chosen Decimal, which is converted to Double on
        ' assignment; both Value properties are read either way.
        Penghasilan = IIf(rbPenghasilanBersih.Checked, nudPenghasilanBersih.Value, nudPenghasilanKotor.Value)

        '===calc
        '--perhitungan zakat jika menggunakan penghasilan bersih (value after tax)
        '--persentase zakat penghasilan kotor 5%, sedangkan penghasilan bersih(net 10%)
        ZakatInvestasi = IIf(Nishab > Penghasilan, 0, IIf(rbPenghasilanBersih.Checked, 0.1 * Penghasilan, 0.05 * Penghasilan))

        '======== FORMAT OUTPUT =========

        Dim sbData As New Text.StringBuilder

        '--short result
        sbData.Append("Jumlah Zakat Investasi yang harus dikeluarkan adalah : " & _
        CCurrency.FormatDigitGrouping(ZakatInvestasi, ",", ".") & vbCrLf)

        sbData.Append(vbCrLf)
        sbData.Append(vbCrLf)

        '--process
        sbData.Append("------- PROSES PERHITUNGAN -------" & vbCrLf)

        sbData.Append(vbCrLf)
        sbData.Append(">> Perhitungan Zakat Investasi <<" & vbCrLf)
        sbData.Append("Harga Beras Per Kg = " & CCurrency.FormatDigitGrouping(HargaBerasPerKg, ",", ".") & vbCrLf)
        ' The label follows the same radio button as the calculation, so the printed income type
        ' always matches the rate used.
        If rbPenghasilanBersih.Checked Then
            sbData.Append("Jumlah penghasilan bersih = " & CCurrency.FormatDigitGrouping(Penghasilan, ",", ".") & vbCrLf)
        Else
            sbData.Append("Jumlah penghasilan kotor = " & CCurrency.FormatDigitGrouping(Penghasilan, ",", ".") & vbCrLf)
        End If

        sbData.Append(vbCrLf)
        ' Compared against the selected income only; the same strict test decides both the verdict
        ' line and the "= 0" branch.
        If Nishab > Penghasilan Then
            sbData.Append("Jumlah Nishab > Penghasilan = Belum melebihi nishab" & vbCrLf)
        Else
            sbData.Append("Jumlah Nishab <= Penghasilan = Sudah melebihi nishab" & vbCrLf)
        End If

        sbData.Append(vbCrLf)
        sbData.Append("Jumlah Zakat Investasi yang harus dikeluarkan adalah" & vbCrLf)
        If Nishab > Penghasilan Then
            sbData.Append("= 0" & vbCrLf)
        Else
            If rbPenghasilanBersih.Checked Then
                sbData.Append("= 10% x Penghasilan Bersih" & vbCrLf)
                sbData.Append("= 10% x " & CCurrency.FormatDigitGrouping(Penghasilan, ",", ".") & vbCrLf)
                sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatInvestasi, ",", "."))
            Else 'jika penghasilan kotor
                sbData.Append("= 5% x Penghasilan Kotor" & vbCrLf)
                sbData.Append("= 5% x " & CCurrency.FormatDigitGrouping(Penghasilan, ",", ".") & vbCrLf)
                sbData.Append("= " & CCurrency.FormatDigitGrouping(ZakatInvestasi, ",", "."))
            End If
        End If
        sbData.Append(vbCrLf)
        sbData.Append(vbCrLf)

        '======== END OF FORMAT OUTPUT =========

        uc.txtContent.Text = sbData.ToString

        '--formatting
        If uc.txtContent.Lines.Length > 0 Then
            ' The investasi report has a single header line, so only its text is highlighted,
            ' without the line break.
            uc.txtContent.Select(0, uc.txtContent.Lines(0).Length)
            uc.txtContent.SelectionFont = New Font(uc.txtContent.Font, FontStyle.Bold)
            uc.txtContent.SelectionColor = Color.Blue
            uc.txtContent.Select(0, 0)
        End If


    End Sub

#End Region

End Class
