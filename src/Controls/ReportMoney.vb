Namespace Controls
    ''' <summary>Sums of money as the cash orders print them.</summary>
    Public Class ReportMoney
        ''' <summary>1234.56 → "1234-56" with Sep "-".</summary>
        Public Shared Function fLabelCopecks(ByVal Sum As Double, ByVal Sep As String) As String
            ' Works on the absolute value in whole kopecks, rounding halves away from zero, and
            ' adds the sign back separately, so -5.5 gives 550 kopecks and "-5-50".
            Dim kopecks As Long = Math.Round(Math.Abs(Sum) * 100, MidpointRounding.AwayFromZero)
            ' Kopecks are padded to two digits, so 3.07 prints "3-07". A negative sum that rounds
            ' to zero still keeps its "-", as in "-0-00".
            Return If(Sum < 0, "-", "") & (kopecks \ 100).ToString & Sep & (kopecks Mod 100).ToString("00")
        End Function

        ''' <summary>The sum in Russian words with rubles and kopecks, then the VAT part.</summary>
        Public Shared Function fLabelRusMoney(ByVal Sum As Double, ByVal VatRate As Double, ByVal VatSum As Double, ByVal Sep As String) As String
            Dim kopecks As Long = Math.Round(Math.Abs(Sum) * 100, MidpointRounding.AwayFromZero)
            Dim rubles As Long = kopecks \ 100
            Dim words As String = If(rubles = 0, "ноль", "")
            ' Each scale holds its one, few and many forms and whether its numerals take the
            ' feminine form. Only thousands do, which gives "две тысячи". Four scales cover rubles
            ' below 10^12, and a higher group is not spelled.
            Dim scales = {({"", "", ""}, False), ({"тысяча", "тысячи", "тысяч"}, True), ({"миллион", "миллиона", "миллионов"}, False), ({"миллиард", "миллиарда", "миллиардов"}, False)}
            Dim n As Long = rubles
            For i = 0 To scales.Length - 1
                Dim part As Integer = n Mod 1000
                ' Groups are taken lowest first and prepended, so higher scales lead, and zero
                ' groups are skipped. For 2021, group 21 gives "двадцать один", with Trim dropping
                ' the gap left by the empty units form. Group 2 then gives "две тысячи".
                If part > 0 Then words = (Hundreds(part, scales(i).Item2) & " " & Plural(part, scales(i).Item1)).Trim & " " & words
                n \= 1000
            Next
            ' The ruble form follows the whole ruble count, so 2021.05 ends in "рубль 05 копеек":
            ' 2021 ends in 1, and 5 takes the many form.
            words = words.Trim & " " & Plural(rubles, {"рубль", "рубля", "рублей"}) & " " & (kopecks Mod 100).ToString("00") & " " & Plural(kopecks Mod 100, {"копейка", "копейки", "копеек"})
            words = Char.ToUpper(words(0)) & words.Substring(1)
            If VatRate = 0 Then Return words & ", без НДС"
            Return words & ", в том числе НДС " & VatRate & "% " & Sep & " " & fLabelCopecks(VatSum, Sep)
        End Function

        ''' <summary>The form for 1 (рубль), 2-4 (рубля) or 5-20 and 0 (рублей).</summary>
        Private Shared Function Plural(ByVal n As Long, ByVal forms As String()) As String
            ' This is checked before the last digit because 11 to 14 end in 1 to 4 yet take the
            ' many form, so 111 gives "рублей".
            If n Mod 100 >= 11 AndAlso n Mod 100 <= 14 Then Return forms(2)
            Select Case n Mod 10
                Case 1 : Return forms(0)
                Case 2, 3, 4 : Return forms(1)
                Case Else : Return forms(2)
            End Select
        End Function

        Private Shared Function Hundreds(ByVal n As Integer, ByVal feminine As Boolean) As String
            Dim h = {"", "сто", "двести", "триста", "четыреста", "пятьсот", "шестьсот", "семьсот", "восемьсот", "девятьсот"}
            Dim t = {"", "", "двадцать", "тридцать", "сорок", "пятьдесят", "шестьдесят", "семьдесят", "восемьдесят", "девяносто"}
            Dim u = {"", If(feminine, "одна", "один"), If(feminine, "две", "два"), "три", "четыре", "пять", "шесть", "семь", "восемь", "девять",
                     "десять", "одиннадцать", "двенадцать", "тринадцать", "четырнадцать", "пятнадцать", "шестнадцать", "семнадцать", "восемнадцать", "девятнадцать"}
            Dim rest As Integer = n Mod 100
            Dim s As String = h(n \ 100) & " " & If(rest < 20, u(rest), t(rest \ 10) & " " & u(rest Mod 10))
            ' Rejoining only the non-empty pieces removes the gaps left by empty table entries, so
            ' 340 gives "триста сорок" and 5 gives "пять".
            Return String.Join(" ", s.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
        End Function
    End Class
End Namespace
