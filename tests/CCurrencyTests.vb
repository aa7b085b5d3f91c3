''' <summary>CCurrency formatting and amounts in words.</summary>
Public Class CCurrencyTests

    <Fact>
    Public Sub FormatWithRupiahPrefix()
        ' Format groups thousands with "." and puts "Rp " in front by default. A second argument
        ' replaces the prefix.
        Assert.Equal("Rp 1.234.567", CCurrency.Format(1234567L))
        Assert.Equal("Rp 0", CCurrency.Format(0L))
        Assert.Equal("$ 123", CCurrency.Format(123L, "$"))
        ' A negative Long keeps its sign after the prefix.
        Assert.Equal("Rp -123", CCurrency.Format(-123L))
        ' A negative String puts the sign before the prefix, so the two overloads place the sign
        ' differently.
        Assert.Equal("-Rp 1.234", CCurrency.Format("-1234"))
        ' Leading zeros are dropped. A string that is not a number comes back unchanged.
        Assert.Equal("Rp 12", CCurrency.Format("0012"))
        Assert.Equal("abc", CCurrency.Format("abc"))
    End Sub

    <Fact>
    Public Sub FormatNoPrefixGroupsWithTheOtherMark()
        ' The mark that ends up as the decimal mark decides the grouping: a "." decimal groups
        ' with ",", and a "," decimal groups with ".".
        Assert.Equal("1,234,567.5", CCurrency.FormatNoPrefix("1234567.5"))
        Assert.Equal("1.234.567,5", CCurrency.FormatNoPrefix("1234567,5"))
        Assert.Equal("-1.234", CCurrency.FormatNoPrefix("-1234"))
        ' A single mark followed by two digits is kept as a decimal mark and left unchanged.
        Assert.Equal("1.05", CCurrency.FormatNoPrefix("1.05"))
    End Sub

    <Fact>
    Public Sub RemoveFormatsKeepTheDecimalMark()
        Assert.Equal("1234567", CCurrency.RemoveFormat("Rp 1.234.567"))
        ' The grouping marks are removed and the decimal mark stays as it was written.
        Assert.Equal("1234,5", CCurrency.RemoveFormatNoprefix("1.234,5"))
        Assert.Equal("1234.5", CCurrency.RemoveFormatNoprefix("1,234.5"))
        Assert.Equal("1234567", CCurrency.RemoveFormatNoprefix("1,234,567"))
        ' A single mark followed by exactly three digits is taken as grouping and removed. With
        ' one digit after it, as in "1.5", it is kept as a decimal mark.
        Assert.Equal("1500", CCurrency.RemoveFormatNoprefix("1.500"))
        Assert.Equal("1.5", CCurrency.RemoveFormatNoprefix("1.5"))
    End Sub

    <Fact>
    Public Sub DigitGroupingRoundTrips()
        ' The arguments are the value, the grouping mark and the decimal mark. Swapping the marks
        ' gives the "1.234.567" form.
        Assert.Equal("1,234,567.5", CCurrency.FormatDigitGrouping(1234567.5, ",", "."))
        Assert.Equal("0", CCurrency.FormatDigitGrouping(0, ",", "."))
        Assert.Equal("-500,000", CCurrency.FormatDigitGrouping(-500000, ",", "."))
        Assert.Equal("1.234.567", CCurrency.FormatDigitGrouping(1234567, ".", ","))
        Assert.Equal(1234567.0, CCurrency.RemoveFormatDigitGrouping("1,234,567", ","))
        Assert.Equal(-500000.0, CCurrency.RemoveFormatDigitGrouping("-500,000", ","))
        ' An empty string gives 0 instead of raising an error.
        Assert.Equal(0.0, CCurrency.RemoveFormatDigitGrouping("", ","))
    End Sub

    ''' <summary>Spacing and capitals of the words are left out of the comparison.</summary>
    Private Shared Function Words(ByVal s As String) As String
        ' Lowercasing and removing spaces lets the tests compare only the words themselves.
        Return s.ToLower().Replace(" ", "")
    End Function

    <Fact>
    Public Sub ToWordsSpellsRupiah()
        ' A single hundred or thousand becomes "seratus" or "seribu", but a million is "satu juta"
        ' and 10,000 is "sepuluh ribu".
        Assert.Equal("nolrupiah", Words(CCurrency.ToWords(0)))
        Assert.Equal("sebelasrupiah", Words(CCurrency.ToWords(11)))
        Assert.Equal("limabelasrupiah", Words(CCurrency.ToWords(15)))
        Assert.Equal("seratusrupiah", Words(CCurrency.ToWords(100)))
        Assert.Equal("seribulimaratusrupiah", Words(CCurrency.ToWords(1500)))
        Assert.Equal("sepuluhriburupiah", Words(CCurrency.ToWords(10000)))
        Assert.Equal("satujutarupiah", Words(CCurrency.ToWords(1000000)))
        ' 1,001,000 is spelled as a million group followed by "seribu", with the empty hundreds
        ' group skipped.
        Assert.Equal("satujutaseriburupiah", Words(CCurrency.ToWords(1001000)))
        Assert.Equal("satumilyarrupiah", Words(CCurrency.ToWords(1000000000)))
        Assert.Equal("satujutaduaratustigapuluhempatribulimaratusenampuluhtujuhrupiah", Words(CCurrency.ToWords(1234567)))
    End Sub

    <Fact>
    Public Sub TerbilangSpellsRupiah()
        Assert.Equal("sebelasrupiah", Words(CCurrency.Terbilang(11)))
        Assert.Equal("duapuluhsaturupiah", Words(CCurrency.Terbilang(21)))
        Assert.Equal("seratussepuluhriburupiah", Words(CCurrency.Terbilang(110000)))
        Assert.Equal("satujutaseriburupiah", Words(CCurrency.Terbilang(1001000)))
        Assert.Equal("duajutalimaratusriburupiah", Words(CCurrency.Terbilang(2500000)))
    End Sub

End Class

''' <summary>The export type names.</summary>
Public Class CDefinedTests

    <Fact>
    Public Sub ExportTypeNamesFollowEnumOrder()
        ' The list is indexed by the enum value, so each name sits at the position of its member
        ' in declaration order.
        Dim names = CDefined.GetExportTypeEnum()
        Assert.Equal(2, names.Count)
        Assert.Equal(CDefined.EExportType.Excel.ToString(), names(CDefined.EExportType.Excel))
        Assert.Equal(CDefined.EExportType.Word.ToString(), names(CDefined.EExportType.Word))
    End Sub

End Class
