Imports System.IO

''' <summary>The main window, the information and about windows, Exit.</summary>
Public Class WindowTests

    <Fact>
    Public Sub MainWindowOpensWithTabsTableAndNishab()
        Dim f = ShowMain()
        Try
            ' The main window has eight tabs and the livestock tab holds its table text. The gold
            ' nishab starts at 29,750,000, the figure the maal tests rely on.
            Assert.Equal(8, CType(Find(f, "TCMAIN"), TabControl).TabPages.Count)
            Assert.Contains("TABEL ZAKAT TERNAK", Find(f, "rtbZakatTernak").Text)
            Assert.Equal("29,750,000", Find(f, "txtNishabEmas").Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub InfoButtonOpensTextFromDataUnderTabCaption()
        Dim f = ShowMain()
        Try
            Press(f, "btToolTipZakatInvestasi")
            ' Single fails unless exactly one information window is open.
            Dim info As Form = Application.OpenForms.OfType(Of FormShowText)().Single()
            Assert.Equal("Zakat Investasi", info.Text)
            ' The window title is the tab caption. Its text must equal the file of that name under
            ' Data beside the test binary, compared with carriage returns removed on both sides.
            Dim expected = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "Zakat Investasi.txt"))
            Assert.Equal(expected.Replace(vbCr, ""), info.Controls.Find("txtContent", True)(0).Text.Replace(vbCr, ""))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub EveryInfoButtonFindsItsFile()
        Dim f = ShowMain()
        Try
            For Each name In {"btToolTipZakatFitrah", "btToolTipZakatMaal", "btToolTipZakatUangSimpanan", "btToolTipZakatEmasPerak",
                              "btToolTipZakatProfesi", "btToolTipZakatInvestasi", "btToolTipZakatHadiah", "btToolTipZakatPerniagaan",
                              "btToolTipZakatPertanian", "btToolTipZakatTernak", "btInfoNishabZakatMaal", "btInfoNishabZakatProfesi",
                              "btInfoNishabZakatInvestasi"}
                Press(f, name)
            Next
            ' Thirteen presses must leave thirteen windows, so each press opens a new window. The
            ' first child control of each window must have some text.
            Assert.Equal(13, Application.OpenForms.OfType(Of FormShowText)().Count())
            Assert.True(Application.OpenForms.OfType(Of FormShowText)().All(Function(w) w.Controls(0).Text.Length > 0))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub LogoOpensAboutWindowThatCloses()
        Dim f = ShowMain()
        Try
            ClickControl(Find(f, "pnLogo"))
            Dim about As Form = Application.OpenForms.OfType(Of FormAboutMe)().Single()
            Assert.True(about.Visible)
            Assert.Contains("ZAKAS", about.Controls.Find("lbTitle", True)(0).Text)
            CType(about.Controls.Find("btClose", True)(0), Button).PerformClick()
            ' DoEvents lets pending window messages run, so the closed About window can leave
            ' OpenForms before the check.
            Application.DoEvents()
            Assert.Empty(Application.OpenForms.OfType(Of FormAboutMe)())
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub ExitClosesTheApplication()
        Dim f = ShowMain()
        Try
            Press(f, "btExit")
            ' Exit must leave no open forms, and CloseAll still runs afterwards in Finally.
            Assert.Equal(0, Application.OpenForms.Count)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
