' Formats whole numbers as Rupiah text with dot or comma thousands grouping, removes that grouping
' again, and spells amounts out in Indonesian words. The string formatters split the digits into a
' leading remainder group and full groups of three, working from the left. The Long and Double
' formatters instead insert separators from the right. The two word builders work differently: one
' walks digit by digit with a pending "belas" flag and then patches its text, while the other cuts
' the number into three-digit groups that dgratus spells using the shared Huruf and ax arrays.
Imports Microsoft.VisualBasic

Public Class CCurrency
    ''' <summary>
    ''' Digit-word table for indexes 0 to 9, refilled by INIT_Angka at the start of each dgratus
    ''' call; index 0 is empty so a zero digit adds no word.
    ''' </summary>
    Private Shared Huruf(9) As String
    ''' <summary>
    ''' dgratus writes the hundreds, tens and units digit of its group into indexes 1, 2 and 3, so
    ''' this holds whatever the latest call read.
    ''' </summary>
    Private Shared ax(3) As Decimal

    ''' <summary>
    ''' Groups from the right, so 1234567 gives "Rp 1.234.567" and -1234 gives "Rp -1.234"; zero
    ''' returns before any grouping.
    ''' </summary>
    Public Shared Function Format(ByVal Value As Long, Optional ByVal PrefixSymbol As String = "Rp") As String
        Dim ValueStr As String = Value.ToString
        Dim CurrLen, sisa As Integer
        If Value = 0 Then Return PrefixSymbol & " 0"
        CurrLen = ValueStr.Length
        sisa = CurrLen - 3

        ' Dots are inserted from the rightmost position leftward so that earlier insert
        ' positions stay valid; a minus sign is not a digit, so no dot goes right after it.
        While sisa > IIf(Value < 0, 1, 0)
            ValueStr = ValueStr.Insert(sisa, ".")
            sisa = sisa - 3
        End While
        Return PrefixSymbol & " " & ValueStr
    End Function

    ''' <summary>
    ''' Non-numeric text comes back trimmed but unchanged, and a sign goes before the prefix, so
    ''' "-0012345" gives "-Rp 12.345".
    ''' </summary>
    Public Shared Function Format(ByVal number As String) As String
        number = number.Trim
        If Not (IsNumeric(number)) Then
            Return number
        End If
        'remove spaces
        number = number.Replace(" ", "")
        Dim symbol As String = ""
        'extract sign
        If (number.Substring(0, 1).Equals("-")) Then
            symbol = "-"
            number = number.Remove(0, 1)
        End If
        'removing leading zeros
        Dim i As Long = CLng(number)
        ' The round trip through Long drops leading zeros, and because CLng yields a whole number
        ' no fraction survives.
        number = CStr(i)
        'If length is just 3 then leave it as is 
        If (number.Length <= 3) Then
            Return symbol & "Rp " & number
        End If

        'computing the quotient and the remainder
        Dim q As Integer = number.Length \ 3
        Dim r As Integer = number.Length Mod 3
        Dim buff As String = symbol & "Rp "
        'Appending from the left side
        Dim part = 0
        ' The last group is appended after the loop without a trailing dot, so it is taken off the
        ' count; for "12345", q=1 and r=2, so "12." is written, the loop runs zero times and "345"
        ' closes it.
        q -= 1
        If (r <> 0) Then
            buff &= number.Substring(part, r) & "."
            part += r
        End If
        For index = 1 To q
            buff &= number.Substring(part, 3) & "."
            part += 3
        Next
        buff &= number.Substring(part, 3)
        Return buff
    End Function

    ''' <summary>
    ''' Like Format but without a prefix and with a kept fraction; the grouping mark is whichever of
    ''' "." and "," is not the decimal mark, and "." is used when there is no fraction.
    ''' </summary>
    Public Shared Function FormatNoPrefix(ByVal number As String) As String
        number = number.Trim
        If Not (IsNumeric(number)) Then
            Return number
        End If
        'remove spaces
        number = number.Replace(" ", "")
        Dim symbol As String = ""
        'extract sign
        If (number.Substring(0, 1).Equals("-")) Then
            symbol = "-"
            number = number.Remove(0, 1)
        End If
        'extract decimal
        Dim csd As String = ""
        Dim separator As String = "."
        If (number.Contains(".")) Then
            ' Example: "1234567.5" keeps ".5" as its fraction and groups with commas, giving
            ' "1,234,567.5".
            separator = ","
            ' Only the text after the first mark is kept as the fraction, as it is, so its
            ' leading zeros stay and it is not grouped.
            csd = Split(number, ".")(1)
            csd = "." & csd
            number = Split(number, ".")(0)
        ElseIf (number.Contains(",")) Then
            separator = "."
            csd = Split(number, ",")(1)
            csd = "," & csd
            number = Split(number, ",")(0)
        End If
        'removing leading zeros
        Dim i As Long = CLng(number)
        number = CStr(i)
        Dim buff As String = symbol

        'If length is just 3 then leave it as is 
        If (number.Length <= 3) Then
            If csd <> "" Then
                buff &= number & csd
            Else
                buff &= number
            End If
            Return buff
        End If

        'computing the quotient and the remainder
        Dim q As Integer = number.Length \ 3
        Dim r As Integer = number.Length Mod 3
        'Appending from the left side
        Dim part = 0
        ' Same left-to-right grouping as Format, only with the chosen separator and the fraction
        ' appended at the end.
        q -= 1
        If (r <> 0) Then
            buff &= number.Substring(part, r) & separator
            part += r
        End If
        For index = 1 To q
            buff &= number.Substring(part, 3) & separator
            part += 3
        Next
        buff &= number.Substring(part, 3)
        If csd <> "" Then
            buff &= csd
        End If
        Return buff
    End Function

    ''' <summary>
    ''' Only the prefix, dots and spaces are removed, so commas stay: "Rp 1.234,5" gives "1234,5".
    ''' </summary>
    Public Shared Function RemoveFormat(ByVal TextValue As String) As String
        TextValue = TextValue.Replace("Rp", "")
        TextValue = TextValue.Replace(".", "")
        TextValue = TextValue.Replace(" ", "")
        Return TextValue.Trim
    End Function

    ''' <summary>
    ''' Guesses which of "." and "," is the grouping mark, removes it, and leaves the other as the
    ''' decimal mark.
    ''' </summary>
    Public Shared Function RemoveFormatNoprefix(ByVal text As String) As String
        text = text.Replace("Rp", "")
        ' When both marks appear, the first one is taken as grouping: "1.234,5" gives "1234,5" and
        ' "1,234.5" gives "1234.5".
        If text.Contains(".") And text.Contains(",") Then
            If text.IndexOf(".") < text.IndexOf(",") Then
                text = text.Replace(".", "")
                text = text.Replace(" ", "")
            Else
                text = text.Replace(",", "")
                text = text.Replace(" ", "")
            End If
            Return text.Trim
        ElseIf (text.Contains(".")) And text.Substring(text.IndexOf(".") + 1).Contains(".") Then
            text = text.Replace(".", "")
            text = text.Replace(" ", "")
            Return text.Trim
        ElseIf (text.Contains(",")) And text.Substring(text.IndexOf(",") + 1).Contains(",") Then
            text = text.Replace(",", "")
            text = text.Replace(" ", "")
            Return text.Trim
        ElseIf (text.Contains(".")) Then
            ' A single mark followed by exactly three characters is read as grouping ("1.234"
            ' gives "1234"), otherwise as a decimal ("1.25" stays); in the second case inner
            ' spaces are not removed.
            If Split(text, ".")(1).Length = 3 Then
                text = text.Replace(".", "")
                text = text.Replace(" ", "")
            End If
            Return text.Trim
        ElseIf (text.Contains(",")) Then
            If Split(text, ",")(1).Length = 3 Then
                text = text.Replace(",", "")
                text = text.Replace(" ", "")
            End If
            Return text.Trim
        End If
        Return text.Trim
    End Function

    ''' <summary>
    ''' Splits the text from Value.ToString on DecimalChar, so a fraction is found only when
    ''' ToString writes that same mark; 1234567.89 then gives "1,234,567.89".
    ''' </summary>
    Public Shared Function FormatDigitGrouping(ByVal Value As Double, Optional ByVal DigitChar As String = ",", Optional ByVal DecimalChar As String = ".") As String
        Dim v As String = Value.ToString
        Dim a() As String
        Dim dec, DigitPart As String
        Dim l, I As Integer
        If Value = 0 Then Return "0"
        a = Split(v, DecimalChar)
        dec = Nothing
        If a.Length > 1 Then
            dec = a(1)
        End If
        DigitPart = a(0)
        l = DigitPart.Length
        I = l - 3
        ' Same right-to-left insertion as Format(Long), with no separator placed right after a
        ' minus sign.
        While I > IIf(Value < 0, 1, 0)
            DigitPart = DigitPart.Insert(I, DigitChar)
            I = I - 3
        End While
        ' A Nothing fraction compares equal to "" here, so whole numbers get no trailing decimal
        ' mark.
        Return DigitPart & IIf(dec <> "", DecimalChar & dec, Nothing)
    End Function

    Public Shared Function RemoveFormatDigitGrouping(ByVal Value As String, Optional ByVal DigitChar As String = ",") As Double
        Dim v As String
        v = Value.Replace(DigitChar, "")
        ' Only DigitChar is removed and the remaining string is converted to Double on return;
        ' empty text gives 0, and "1,234.5" gives 1234.5.
        Return IIf(v <> "", v, 0)
    End Function

    Public Shared Function ToWords(ByVal Value As Int32) As String
        Dim HrfLen As Integer
        Dim Number, Result As String
        Dim I, Tmp, t As Integer
        Dim Satuan(), Tingkat(), satsAngka As String
        If Value = 0 Then Return "nol rupiah"
        ' Math.Abs throws OverflowException for Int32.MinValue; other negative values are spelled
        ' as their magnitude.
        Value = Math.Abs(Value)

        Number = Trim(Str(Value))
        HrfLen = Len(Number)
        ReDim Satuan(20)
        ReDim Tingkat(20)
        Satuan(0) = ""
        Satuan(1) = "Satu"
        Satuan(2) = "Dua"
        Satuan(3) = "Tiga"
        Satuan(4) = "Empat"
        Satuan(5) = "Lima"
        Satuan(6) = "Enam"
        Satuan(7) = "Tujuh"
        Satuan(8) = "Delapan"
        Satuan(9) = "Sembilan"
        For I = 0 To 20
            Tingkat(I) = ""
        Next
        ' The index is the place counted from the units at 0, so places 3, 6, 9 and 12 carry a
        ' group word and the others carry Puluh or Ratus.
        Tingkat(1) = "Puluh "
        Tingkat(2) = "Ratus "
        Tingkat(3) = "Ribu "
        Tingkat(4) = "Puluh "
        Tingkat(5) = "Ratus "
        Tingkat(6) = "Juta "
        Tingkat(7) = "Puluh "
        Tingkat(8) = "Ratus "
        Tingkat(9) = "Milyar "
        Tingkat(10) = "Puluh "
        Tingkat(11) = "Ratus "
        Tingkat(12) = "Trilyun "
        Tingkat(13) = "Puluh "
        Tingkat(14) = "Ratus"

        Result = ""
        satsAngka = ""
        For I = HrfLen To 1 Step -1
            Tmp = Val(Mid(Number, HrfLen + 1 - I, 1))
            If Tmp <> 0 Then
                If Tmp = 1 Then
                    Select Case I
                        Case 1, 4, 7, 10
                            If satsAngka = "belas " Then
                                satsAngka = ""
                                Result = Result & "sebelas " & Tingkat(I - 1)
                            Else
                                satsAngka = "satu "
                                Result = Result & satsAngka & Tingkat(I - 1)
                            End If
                        ' A tens digit of 1 writes nothing yet; the flag makes the next units
                        ' digit produce "sebelas", "<digit> belas" or "sepuluh".
                        Case 2, 5, 8, 11
                            satsAngka = "belas "
                        Case Else
                            ' A hundreds digit of 1 joins "se" to the place word, as in "seRatus
                            ' ".
                            satsAngka = "se"
                            Result = Result & "se" & Tingkat(I - 1)
                    End Select
                Else
                    If satsAngka = "belas " Then
                        Result = Result & Satuan(Tmp) & " belas " & Tingkat(I - 1)
                        satsAngka = ""
                    Else
                        Result = Result & Satuan(Tmp) & " " & Tingkat(I - 1)
                        satsAngka = ""
                    End If
                End If
            Else
                Select Case I
                    ' Zeros write only at unit places, so the group word still appears; without
                    ' the flag this adds an empty digit word plus a space, which causes the double
                    ' spaces patched below.
                    Case 1, 4, 7, 10
                        If satsAngka = "belas " Then
                            satsAngka = ""
                            Result = Result & "sepuluh " & Tingkat(I - 1)
                        Else
                            satsAngka = ""
                            Result = Result & Satuan(Tmp) & " " & Tingkat(I - 1)
                        End If
                End Select
            End If
        Next 'I
        ' Compare mode 1 makes these searches case-insensitive. When digits four to six are
        ' all zero the loop leaves "Juta  Ribu " with two spaces, and this drops the empty
        ' thousands word; likewise "Milyar  Juta" drops an empty millions word.
        t = InStr(1, Result, "juta  ribu", 1)

        ' The searched phrase is ten characters long, so Mid from t+10 resumes right after it; the
        ' replacement word is lowercase.
        If (t > 0) Then Result = Mid(Result, 1, t - 1) & "juta " & Mid(Result, t + 10)

        t = InStr(1, Result, "milyar  juta", 1)
        If (t > 0) Then Result = Mid(Result, 1, t - 1) & "milyar " & Mid(Result, t + 12)

        t = InStr(1, Result, "satu ribu", 1)
        ' Only a leading match is rewritten, and Mid from 10 skips its nine characters, so 1234
        ' gives "seribu Dua Ratus Tiga Puluh Empat Rupiah".
        If t = 1 Then Result = "seribu" & Mid(Result, 10)

        t = InStr(1, Result, "juta satu ribu", 1)
        ' Covers a one-thousand group after millions, as in 1001000 giving "satu juta seribu ...".
        If (t > 0) Then Result = Mid(Result, 1, t - 1) & "juta seribu" & Mid(Result, t + Len("juta satu ribu"))

        Return Result & "Rupiah"
    End Function

    ''' <summary>
    ''' Refills the shared digit-word table, with index 0 kept empty.
    ''' </summary>
    Private Shared Sub INIT_Angka()
        Huruf(0) = ""
        Huruf(1) = "Satu"
        Huruf(2) = "Dua"
        Huruf(3) = "Tiga"
        Huruf(4) = "Empat"
        Huruf(5) = "Lima"
        Huruf(6) = "Enam"
        Huruf(7) = "Tujuh"
        Huruf(8) = "Delapan"
        Huruf(9) = "Sembilan"
    End Sub

    ''' <summary>
    ''' Spells one group from 0 to 999 with no space between hundreds and tens: 215 gives
    ''' "DuaratusLimabelas" and 45 gives "Empatpuluh Lima".
    ''' </summary>
    Private Shared Function dgratus(ByVal angka As Decimal) As String
        Dim grtts As String = ""
        INIT_Angka()
        Dim angka2 As String
        Dim pjg = Len(Trim(Str(angka)))
        ' Left-pads to three characters, so 45 becomes "045" and the three digit slots are always
        ' filled.
        angka2 = Right("000", 3 - pjg) & Trim(Str(angka))
        For I = 3 To 1 Step -1
            ax(I) = CDec(Mid(angka2, I, 1))
        Next
        Select Case ax(1)
            Case 1
                grtts = "seratus"
            Case Is > 1
                grtts = Huruf(Val(ax(1))) & "ratus"
            Case Else
                grtts = ""
        End Select
        Select Case ax(2)
            Case 0
                grtts = grtts & Huruf(Val(ax(3)))
            Case 1
                Select Case ax(3)
                    Case 1
                        grtts = grtts & "sebelas"
                    Case 0
                        grtts = grtts & "sepuluh"
                    Case Else
                        grtts = grtts & Huruf(Val(ax(3))) & "belas"
                End Select
            Case Is > 1
                grtts = grtts & Huruf(Val(ax(2))) & "puluh"
                grtts = grtts & " " & Huruf(Val(ax(3)))
        End Select
        Return grtts
    End Function

    Public Shared Function Terbilang(ByVal angka As Decimal) As String
        Dim kjb As String
        Dim TotDgt As Integer
        Dim NRmg(6) As String
        Dim TRmg(4) As String
        Dim pjg As Integer
        Dim periode As Integer
        TRmg(1) = " ribu "
        TRmg(2) = " juta "
        TRmg(3) = " milyar "
        TRmg(4) = " trilyun "
        pjg = Len(Trim(Str(angka)))
        periode = Int(pjg / 3)
        kjb = Nothing
        ' Pads to a multiple of three: 1234567 has 7 characters, giving three groups and kjb
        ' "001234567".
        If Int(pjg / 3) * 3 <> pjg Then
            periode = periode + 1
            TotDgt = pjg - Int(pjg / 3) * 3
            kjb = Right("000", 3 - TotDgt) & Trim(Str(angka))
        Else
            kjb = Trim(Str(angka))
        End If
        For I = 0 To periode
            ' NRmg(k) holds the kth group from the right (for the example, 3 is "001", 2 is "234"
            ' and 1 is "567"); NRmg(0) reads past the end and stays empty.
            NRmg(periode - I) = Mid(kjb, I * 3 + 1, 3)
        Next
        Dim hasil As String = Nothing
        For I = periode To 1 Step -1
            ' A thousands group equal to 1 becomes "seribu" with no scale word added, because the
            ' word already contains it.
            If I = 2 And Val(NRmg(I)) = 1 Then ' 1 setelah ribu
                hasil = hasil & "seribu"
            ElseIf Val(NRmg(I)) = 0 Then
                hasil = hasil
            Else
                hasil = hasil & dgratus(Val(NRmg(I)))
                ' Group 1 takes TRmg(0), which is never set, so the units group gets no scale
                ' word.
                hasil = hasil & TRmg(I - 1)
            End If
        Next
        Return hasil & "rupiah"
    End Function

End Class
