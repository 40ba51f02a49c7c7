Namespace RIMSKI
Module Module1

    ''' <summary>
    ''' Main takes no arguments and returns nothing. Its whole observable effect is zero or two
    ''' lines written to the console, decided by one string comparison per block. ReadLine removes
    ''' the line terminator, so pressing Enter adds nothing to the string being compared, and no
    ''' state is kept from one run to the next.
    ''' </summary>
    Sub Main()
        ' ReadLine returns Nothing when input is closed or empty. The VB = operator treats Nothing
        ' as an empty string, so every test below is false and the program exits with no output
        ' and no exception. The line is used as typed, without trimming or parsing, so " X" or
        ' "10" matches no block.
        Dim nume As String = Console.ReadLine()

        ' Each check is a separate If, not an ElseIf, so all of them run for every input. This is
        ' correct only while the keys stay distinct. A second block with the same literal would
        ' also print, giving two blank-line-and-numeral pairs. Because no two keys are equal,
        ' block order has no effect and at most one block fires.
        If nume = "I" Then
            ' The blank line is written inside the block, after a match. Input that matches
            ' nothing therefore leaves the console empty, with no stray line.
            Console.WriteLine()
            Console.WriteLine("I")
        End If
        If nume = "II" Then
            Console.WriteLine()
            Console.WriteLine("II")

        End If
        ' Under the default Option Compare Binary, the comparison is ordinal and case-sensitive,
        ' so iii or Iii reach no block. A project-level Option Compare Text setting would make
        ' every one of these tests ignore case instead.
        If nume = "III" Then
            Console.WriteLine()
            Console.WriteLine("III")

        End If
        ' Only the subtractive spelling is a key. IIII, VIIII or XXXXV match no block and print
        ' nothing.
        If nume = "IV" Then
            Console.WriteLine()
            Console.WriteLine("IV")

        End If
        ' V is the first key written with a letter other than I. The keys follow ascending value,
        ' 1 up to 99, so the block for a given value is found by counting up from the top.
        If nume = "V" Then
            Console.WriteLine()
            Console.WriteLine("V")

        End If
        If nume = "VI" Then
            Console.WriteLine()
            Console.WriteLine("IV")

        End If
        If nume = "VII" Then
            Console.WriteLine()
            Console.WriteLine("VII")

        End If
        If nume = "VIII" Then
            Console.WriteLine()
            Console.WriteLine("VIII")

        End If
        If nume = "IX" Then
            Console.WriteLine()
            Console.WriteLine("IX")

        End If
        ' X, 10, opens a run of keys built as a tens part followed by one of the nine unit endings
        ' already used above. For example, XXVII is XX (20) plus VII (7), which is 27.
        If nume = "X" Then
            Console.WriteLine()
            Console.WriteLine("X")

        End If
        If nume = "XI" Then
            Console.WriteLine()
            Console.WriteLine("IX")

        End If
        If nume = "XII" Then
            Console.WriteLine()
            Console.WriteLine("XII")

        End If
        If nume = "XIII" Then
            Console.WriteLine()
            Console.WriteLine("XIII")

        End If
        ' Worked case, input XIV: every test before this one compares XIV with a different string
        ' and is false. This test is true and writes the blank line and XIV, and every later test
        ' is false again, so the output is exactly two lines.
        If nume = "XIV" Then
            Console.WriteLine()
            Console.WriteLine("XIV")

        End If
        If nume = "XV" Then
            Console.WriteLine()
            Console.WriteLine("XV")

        End If
        If nume = "XVI" Then
            Console.WriteLine()
            Console.WriteLine("XIV")

        End If
        If nume = "XVII" Then
            Console.WriteLine()
            Console.WriteLine("XVII")

        End If
        If nume = "XVIII" Then
            Console.WriteLine()
            Console.WriteLine("XVIII")

        End If
        If nume = "XIX" Then
            Console.WriteLine()
            Console.WriteLine("XIX")

        End If
        If nume = "XX" Then
            Console.WriteLine()
            Console.WriteLine("XX")

        End If
        If nume = "XXI" Then
            Console.WriteLine()
            Console.WriteLine("XIX")

        End If
        If nume = "XXII" Then
            Console.WriteLine()
            Console.WriteLine("XXII")

        End If
        If nume = "XXIII" Then
            Console.WriteLine()
            Console.WriteLine("XXIII")

        End If
        If nume = "XXIV" Then
            Console.WriteLine()
            Console.WriteLine("XXIV")

        End If
        If nume = "XXV" Then
            Console.WriteLine()
            Console.WriteLine("XXV")

        End If
        If nume = "XXVI" Then
            Console.WriteLine()
            Console.WriteLine("XXIV")

        End If
        If nume = "XXVII" Then
            Console.WriteLine()
            Console.WriteLine("XXVII")

        End If
        If nume = "XXVIII" Then
            Console.WriteLine()
            Console.WriteLine("XXVIII")

        End If
        If nume = "XXIX" Then
            Console.WriteLine()
            Console.WriteLine("XXIX")

        End If
        If nume = "XXX" Then
            Console.WriteLine()
            Console.WriteLine("XXX")

        End If
        If nume = "XXXI" Then
            Console.WriteLine()
            Console.WriteLine("XXIX")

        End If
        If nume = "XXXII" Then
            Console.WriteLine()
            Console.WriteLine("XXXII")

        End If
        If nume = "XXXIII" Then
            Console.WriteLine()
            Console.WriteLine("XXXIII")

        End If
        If nume = "XXXIV" Then
            Console.WriteLine()
            Console.WriteLine("XXXIV")

        End If
        If nume = "XXXV" Then
            Console.WriteLine()
            Console.WriteLine("XXXV")

        End If
        If nume = "XXXVI" Then
            Console.WriteLine()
            Console.WriteLine("XXXIV")

        End If
        If nume = "XXXVII" Then
            Console.WriteLine()
            Console.WriteLine("XXXVII")

        End If
        If nume = "XXXVIII" Then
            Console.WriteLine()
            Console.WriteLine("XXXVIII")

        End If
        If nume = "XXXIX" Then
            Console.WriteLine()
            Console.WriteLine("XXXIX")

        End If
        ' XL, 40, is written in subtractive form as 50 minus 10. No key of XXXX exists anywhere in
        ' the list, so that additive spelling of 40 matches nothing.
        If nume = "XL" Then
            Console.WriteLine()
            Console.WriteLine("XL")

        End If
        If nume = "XLI" Then
            Console.WriteLine()
            Console.WriteLine("XLI")

        End If
        If nume = "XLII" Then
            Console.WriteLine()
            Console.WriteLine("XLII")

        End If
        If nume = "XLIII" Then
            Console.WriteLine()
            Console.WriteLine("XLIII")

        End If
        ' XLIV shows why whole-string equality matters. The input also begins with XL and XLI, but
        ' those tests compare full strings and fail, so only this block can write output for it.
        If nume = "XLIV" Then
            Console.WriteLine()
            Console.WriteLine("XLIV")

        End If
        If nume = "XLV" Then
            Console.WriteLine()
            Console.WriteLine("XLV")

        End If
        If nume = "XLVI" Then
            Console.WriteLine()
            Console.WriteLine("XLIV")

        End If
        If nume = "XLVII" Then
            Console.WriteLine()
            Console.WriteLine("XLVII")

        End If
        If nume = "XLVIII" Then
            Console.WriteLine()
            Console.WriteLine("XLVIII")

        End If
        If nume = "XLIX" Then
            Console.WriteLine()
            Console.WriteLine("XLIX")

        End If
        ' L is 50. Its block is reached for the input L alone. LI through LIX are separate keys
        ' further down, not something derived from this one.
        If nume = "L" Then
            Console.WriteLine()
            Console.WriteLine("L")

        End If
        If nume = "LI" Then
            Console.WriteLine()
            Console.WriteLine("LI")

        End If
        If nume = "LII" Then
            Console.WriteLine()
            Console.WriteLine("LII")

        End If
        If nume = "LIII" Then
            Console.WriteLine()
            Console.WriteLine("LIII")

        End If
        If nume = "LIV" Then
            Console.WriteLine()
            Console.WriteLine("LIV")

        End If
        If nume = "LV" Then
            Console.WriteLine()
            Console.WriteLine("LV")

        End If
        If nume = "LVI" Then
            Console.WriteLine()
            Console.WriteLine("LIV")

        End If
        If nume = "LVII" Then
            Console.WriteLine()
            Console.WriteLine("LVII")

        End If
        If nume = "LVIII" Then
            Console.WriteLine()
            Console.WriteLine("LVIII")

        End If
        If nume = "LIX" Then
            Console.WriteLine()
            Console.WriteLine("XLI")

        End If
        If nume = "LX" Then
            Console.WriteLine()
            Console.WriteLine("XL")

        End If
        If nume = "LXI" Then
            Console.WriteLine()
            Console.WriteLine("XLI")

        End If
        If nume = "LXII" Then
            Console.WriteLine()
            Console.WriteLine("XLII")

        End If
        If nume = "LXIII" Then
            Console.WriteLine()
            Console.WriteLine("XLIII")

        End If
        If nume = "LXIV" Then
            Console.WriteLine()
            Console.WriteLine("XLIV")

        End If
        If nume = "LXV" Then
            Console.WriteLine()
            Console.WriteLine("XLV")

        End If
        If nume = "LXVI" Then
            Console.WriteLine()
            Console.WriteLine("XLIV")

        End If
        If nume = "LXVII" Then
            Console.WriteLine()
            Console.WriteLine("XLVII")

        End If
        If nume = "LXVIII" Then
            Console.WriteLine()
            Console.WriteLine("XLVIII")

        End If
        If nume = "LXIX" Then
            Console.WriteLine()
            Console.WriteLine("XLIX")

        End If
        If nume = "LXX" Then
            Console.WriteLine()
            Console.WriteLine("LXX")

        End If
        If nume = "LXXI" Then
            Console.WriteLine()
            Console.WriteLine("XLIX")

        End If
        If nume = "LXXII" Then
            Console.WriteLine()
            Console.WriteLine("LXXII")

        End If
        If nume = "LXXIII" Then
            Console.WriteLine()
            Console.WriteLine("LXXIII")
        End If
        If nume = "LXXIV" Then
            Console.WriteLine()
            Console.WriteLine("LXXIV")

        End If
        If nume = "LXXV" Then
            Console.WriteLine()
            Console.WriteLine("LXXV")

        End If
        If nume = "LXXVI" Then
            Console.WriteLine()
            Console.WriteLine("LXXIV")

        End If
        If nume = "LXXVII" Then
            Console.WriteLine()
            Console.WriteLine("LXXVII")
        End If
        If nume = "LXXVIII" Then
            Console.WriteLine()
            Console.WriteLine("LXXVIII")

        End If
        If nume = "LXXIX" Then
            Console.WriteLine()
            Console.WriteLine("LXXIX")

        End If
        If nume = "LXXX" Then
            Console.WriteLine()
            Console.WriteLine("LXXX")

        End If
        If nume = "LXXXI" Then
            Console.WriteLine()
            Console.WriteLine("LXXIX")

        End If
        If nume = "LXXXII" Then
            Console.WriteLine()
            Console.WriteLine("LXXXII")

        End If
        If nume = "LXXXIII" Then
            Console.WriteLine()
            Console.WriteLine("LXXXIII")

        End If
        If nume = "LXXXIV" Then
            Console.WriteLine()
            Console.WriteLine("LXXXIV")
        End If
        If nume = "LXXXV" Then
            Console.WriteLine()
            Console.WriteLine("LXXXV")

        End If
        If nume = "LXXXVI" Then
            Console.WriteLine()
            Console.WriteLine("LXXXIV")
        End If
        If nume = "LXXXVII" Then
            Console.WriteLine()
            Console.WriteLine("LXXXVII")
        End If
        If nume = "LXXXVIII" Then
            Console.WriteLine()
            Console.WriteLine("LXXXVIII")
        End If
        If nume = "LXXXIX" Then
            Console.WriteLine()
            Console.WriteLine("LXXXIX")
        End If
        ' XC, 90, is 100 minus 10 in subtractive form. The keys from here to the last one all
        ' share this prefix, and a typed LXXXX spelling of 90 has no block.
        If nume = "XC" Then
            Console.WriteLine()
            Console.WriteLine("XC")

        End If
        If nume = "XCI" Then
            Console.WriteLine()
            Console.WriteLine("XCI")
        End If
        If nume = "XCII" Then
            Console.WriteLine()
            Console.WriteLine("XCII")

        End If
        If nume = "XCIII" Then
            Console.WriteLine()
            Console.WriteLine("XCIII")
        End If
        If nume = "XCIV" Then
            Console.WriteLine()
            Console.WriteLine("XCIV")

        End If
        ' Worked case: XCV is XC (90) plus V (5), which is 95. The input must be exactly these
        ' three capitals and nothing else to land here.
        If nume = "XCV" Then
            Console.WriteLine()
            Console.WriteLine("XCV")

        End If
        If nume = "XCVI" Then
            Console.WriteLine()
            Console.WriteLine("XCIV")
        End If
        If nume = "XCVII" Then
            Console.WriteLine()
            Console.WriteLine("XCVII")
        End If
        If nume = "XCVIII" Then
            Console.WriteLine()
            Console.WriteLine("XCVIII")
        End If
        ' XCIX, 99, is the last key. Inputs of C (100) or more, and zero, which has no numeral,
        ' print nothing. Supporting another value means adding its own block, because there is no
        ' rule to extend.
        If nume = "XCIX" Then
            ' Both writes run only when the input is XCIX. After them, and after a miss, control
            ' reaches End Sub and Main returns normally.
            Console.WriteLine()
            Console.WriteLine("XCIX")
        End If


    End Sub

End Module
End Namespace
