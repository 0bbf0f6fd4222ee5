' Turns an amount into Arabic words followed by currency labels taken from SharedState. The amount
' is formatted as twelve whole digits and two decimals, then read as five three-digit groups:
' billions, millions, thousands, units and the fraction. Each group is spelled as hundreds, then
' units, then tens, with special forms for ten, eleven and twelve. The first three groups also
' take a scale word. The filled parts are joined with " و " only between neighbours that are
' present, and SessionTimeout decides how the two decimal digits are padded.
Imports EjarPro
Imports App.Persistence

Namespace Global.NumberWords
Module AmountInWords
    Public Function ConvertToWords(amount As Double) As String
        ' Parts that are never filled stay Nothing; VB treats Nothing as "" in both <> and &, so
        ' the empty checks below still hold and skipped parts add nothing to the result.
        Dim hundreds(9), tens(9), units(9), groupDigits, formatted, digit, hundredsWord, tensWord, unitsWord, elevenWord As String
        Dim twelveWord, groupWords, thousandsPart, millionsPart, billionsPart, unitsPart, fractionPart, prefix, conjunction, dig1 As String
        Dim Dig3 = "000"
        ' A zero SessionTimeout makes the fifth group pad its two decimal digits on the left
        ' (hundredths); otherwise they are padded on the right (thousandths).
        If SharedState.SessionTimeout = 0 Then
            dig1 = "0"
            Dig3 = ""
        End If
        ' The format below holds at most twelve whole digits, so larger amounts return "". Zero is
        ' answered here because it would fill no part at all.
        If amount > 999999999999 Then
            Return ""
        ElseIf amount = 0 Then
            Return "زيرو"
        End If

        conjunction = " و "

        hundreds(0) = ""
        hundreds(1) = "مائة"
        hundreds(2) = "مائتان"
        hundreds(3) = "ثلاثمائة"
        hundreds(4) = "أربعمائة"
        hundreds(5) = "خمسمائة"
        hundreds(6) = "ستمائة"
        hundreds(7) = "سبعمائة"
        hundreds(8) = "ثمانمائة"
        hundreds(9) = "تسعمائة"

        tens(0) = ""
        tens(1) = "عشرة"
        tens(2) = "عشرون"
        tens(3) = "ثلاثون"
        tens(4) = "أربعون"
        tens(5) = "خمسون"
        tens(6) = "ستون"
        tens(7) = "سبعون"
        tens(8) = "ثمانون"
        tens(9) = "تسعون"

        units(0) = ""
        units(1) = "واحد"
        units(2) = "اثنان"
        units(3) = "ثلاثة"
        units(4) = "أربعة"
        units(5) = "خمسة"
        units(6) = "ستة"
        units(7) = "سبعة"
        units(8) = "ثمانية"
        units(9) = "تسعة"

        ' Format pads with leading zeros to twelve whole digits and rounds to two decimals, e.g.
        ' 1234.4 gives "000000001234.40".
        formatted = Format(amount, "000000000000.00")
        Dim i As Integer = 0
        ' i steps through 0, 3, 6, 9 and 12: the first four steps take characters 1-3, 4-6, 7-9
        ' and 10-12 (billions, millions, thousands, units). At i = 12 the point at character 13 is
        ' skipped and characters 14-15 are read.
        Do While i < 15
            If i < 12 Then
                groupDigits = Mid(formatted, i + 1, 3)
            Else
                ' Only the first three characters are read later. With the defaults, dig1 is
                ' Nothing and Dig3 is "000", so .75 gives "75000", which is read as 750. With
                ' SessionTimeout zero it gives "075", which is read as 75.
                groupDigits = dig1 & Mid(formatted, i + 2, 2) & Dig3
            End If

            ' The digit strings are converted to numbers for these comparisons and used directly
            ' as array indexes, so "000" skips the group and leaves its part unset.
            If Mid(groupDigits, 1, 3) > 0 Then
                digit = Mid(groupDigits, 1, 1)    '-------------->المئات
                hundredsWord = hundreds(digit)
                digit = Mid(groupDigits, 3, 1)    '--------------->الآحاد
                unitsWord = units(digit)
                digit = Mid(groupDigits, 2, 1)    '-------------->العشرات والعشرينات
                tensWord = tens(digit)

                ' elevenWord and twelveWord are set only here and read only in the matching branch
                ' below, so a value left over from an earlier group is never used.
                If Mid(groupDigits, 2, 2) = 11 Then
                    elevenWord = "أحد عشر"    'القاعدة-1
                End If
                If Mid(groupDigits, 2, 2) = 12 Then
                    twelveWord = "إثنا عشر"    'القاعدة-2
                End If
                If Mid(groupDigits, 2, 2) = 10 Then
                    tensWord = "عشر"    'القاعدة-3
                End If
                ' Rule 4 adds the conjunction after the hundreds only when the last two digits are
                ' not zero: 250 gives hundreds(2) & " و " & tens(5), while 200 gives hundreds(2)
                ' alone.
                If Mid(groupDigits, 1, 1) > 0 And Mid(groupDigits, 2, 2) > 0 Then
                    hundredsWord = hundredsWord + conjunction  'القاعدة-4
                End If
                If Mid(groupDigits, 3, 1) > 0 And Mid(groupDigits, 2, 1) > 1 Then
                    unitsWord = unitsWord + conjunction  'القاعدة-7
                End If
                ' Units come before tens, as spoken in Arabic: 125 gives "مائة و خمسة و عشرون".
                groupWords = hundredsWord + unitsWord + tensWord    '---القاعدة-9
                ' Eleven and twelve replace the units-and-tens form but keep the hundreds word,
                ' which rule 4 has already ended with the conjunction. So 312 gives hundreds(3) &
                ' " و " & twelveWord, and 012 gives twelveWord alone.
                If Mid(groupDigits, 3, 1) = 1 And Mid(groupDigits, 2, 1) = 1 Then
                    groupWords = hundredsWord + elevenWord
                    If Mid(groupDigits, 1, 1) = 0 Then
                        groupWords = elevenWord
                    End If
                ElseIf Mid(groupDigits, 3, 1) = 2 And Mid(groupDigits, 2, 1) = 1 Then
                    groupWords = hundredsWord + twelveWord
                    If Mid(groupDigits, 1, 1) = 0 Then
                        groupWords = twelveWord
                    End If
                End If

                ' A group of 1 or 2 drops the number and uses the singular or dual word. Every
                ' other non-zero group is followed by the scale word. The millions and billions
                ' blocks below follow the same pattern.
                If i = 6 And groupWords <> "" Then    '------------الألوف
                    If Mid(groupDigits, 1, 3) > 10 Then
                        thousandsPart = groupWords + " ألف "
                    Else
                        thousandsPart = groupWords + " ألف "
                        If Mid(groupDigits, 1, 3) = 1 Then
                            thousandsPart = " ألف "
                        End If
                        If Mid(groupDigits, 1, 3) = 2 Then
                            thousandsPart = " ألفين"
                        End If
                    End If
                End If

                If i = 3 And groupWords <> "" Then           '------------مليون 
                    If Mid(groupDigits, 1, 3) > 10 Then
                        millionsPart = groupWords + " مليون "
                    Else
                        millionsPart = groupWords + " مليون"
                        If Mid(groupDigits, 1, 3) = 1 Then
                            millionsPart = " مليون "
                        End If
                        If Mid(groupDigits, 1, 3) = 2 Then
                            millionsPart = " مليونين"
                        End If
                    End If
                End If

                If i = 0 And groupWords <> "" Then         '-------------مليار
                    If Mid(groupDigits, 1, 3) > 10 Then
                        billionsPart = groupWords + " مليار "
                    Else
                        billionsPart = groupWords + " مليار"
                        ' Testing only the units digit is enough here: in this branch the group is
                        ' at most 10, and its units digit is 1 or 2 only for 001 and 002.
                        If Mid(groupDigits, 3, 1) = 1 Then
                            billionsPart = " مليار "
                        End If
                        If Mid(groupDigits, 3, 1) = 2 Then
                            billionsPart = " ملياران"
                        End If
                    End If
                End If

                If i = 9 And groupWords <> "" Then
                    unitsPart = groupWords
                End If
                If i = 12 And groupWords <> "" Then
                    fractionPart = groupWords
                End If
            End If
            i += 3
        Loop

        ' Each part gets a trailing conjunction only when a lower whole part exists, so no
        ' conjunction is left dangling. For example, 2001250.75 with default settings gives
        ' millions " مليونين و ", thousands " ألف و ", units "مائتان و خمسون", and a fraction read
        ' as 750.
        If billionsPart <> "" Then
            If millionsPart <> "" Or thousandsPart <> "" Or unitsPart <> "" Then
                billionsPart += conjunction
            End If

        End If
        If millionsPart <> "" Then
            If thousandsPart <> "" Or unitsPart <> "" Then
                millionsPart += conjunction
            End If
        End If
        If thousandsPart <> "" Then
            If unitsPart <> "" Then
                thousandsPart += conjunction
            End If
        End If

        ' A fraction with no whole part returns the fraction alone, labelled with DefaultCategory.
        ' Otherwise the whole part, labelled with CurrencySymbol, and the fraction are joined by
        ' the conjunction.
        If fractionPart <> "" Then
            If thousandsPart <> "" Or millionsPart <> "" Or billionsPart <> "" Or unitsPart <> "" Then

                Return prefix & billionsPart & millionsPart & thousandsPart & unitsPart & " ريال " & SharedState.CurrencySymbol & conjunction & fractionPart & " ريال " & SharedState.DefaultCategory
            End If
            Return prefix & fractionPart & " ريال " & SharedState.DefaultCategory
        End If

        Return prefix & billionsPart & millionsPart & thousandsPart & unitsPart & " ريال " & SharedState.CurrencySymbol
    End Function
End Module
End Namespace
