' Implements a family of account-number check-digit routines, one function per numbered method
' from 24 to 50. Each function takes the account number as a string and returns a KtoResult of
' valid, invalid or, for a few methods, no check. Most of them pass the number through
' FillKontoNr, take its rightmost character as the check digit, and fold the remaining digits into
' a weighted sum reduced modulo 10 or 11. Several methods instead hand a cut or shifted part of
' the number to Check_Methode_00, _01 or _06. Within these functions the only shared field read is
' _bankCode, and only method 24 reads it.
Partial Friend Class clsKtoCheck

#Region "Prüf-Logik nach Methode von A-Sp... 24 - ...."

    ' Prüfverfahren nach Methode 24
    '
    ' Gewichtung multiplikativ       1 - 2 - 3
    '
    Public Function Check_Methode_24(KontoNr As String) As KtoResult
        ' Starts as invalid so that any path not reaching the final comparison, apart from the
        ' bank-code branch, reports invalid.
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim LastDigit As Integer
        Dim i As Integer
        Dim Summe As Integer
        Dim QSumme As Integer

        KontoNr = FillKontoNr(KontoNr)
        ' The check digit is read before any rewriting of the number below, so the later prefix
        ' changes never alter the digit being compared.
        LastDigit = Val(Right(KontoNr, 1))

        ' The algorithm only runs when characters 4 to 6 of the bank code are "100" and the code
        ' is none of the three listed exceptions; every other bank gets KtoNoCheck without looking
        ' at the digits.
        If Mid(_bankCode, 4, 3) = "100" And _bankCode <> "20110022" And _bankCode <> "70110088" And _bankCode <> "38010053" Then
            ' A leading 3, 4, 5 or 6 is replaced by 0, so that digit drops out of the weighted sum
            ' once leading zeros are trimmed below.
            If InStr("3456", Left(KontoNr, 1)) > 0 Then
                KontoNr = "0" & Mid(KontoNr, 2)
            End If
            ' For a leading 9, the first three characters are replaced by zeros, and the number is
            ' rejected outright when the fourth character is 0.
            If Left(KontoNr, 1) = "9" Then
                If Mid(KontoNr, 4, 1) <> "0" Then
                    KontoNr = "000" & Mid(KontoNr, 4)
                Else
                    Return KtoResult.KtoInvalid
                End If
            End If
            ' Leading zeros are removed and the number is refilled with blanks, so the blank test
            ' in the loop skips them and the weight 1 lands on the first significant digit.
            KontoNr = FillKontoNr(KontoNr.TrimStart("0"c), " ")
            Dim Gewicht As Integer = 1
            ' Weights cycle 1, 2, 3 from the left over non-blank positions 1 to 9. Each digit
            ' contributes (digit*weight + weight) mod 11. For example, digits 1, 3, 8 give 2 + 8 +
            ' (27 mod 11 = 5) = 15.
            For i = 1 To 9
                If Mid(KontoNr, i, 1) <> " " Then
                    QSumme = CInt(Val(Mid(KontoNr, i, 1))) * Gewicht + Gewicht
                    Summe = Summe + (QSumme Mod 11)
                    Gewicht = Gewicht + 1
                    If Gewicht > 3 Then
                        Gewicht = 1
                    End If
                End If
            Next i
            ' Only the last decimal digit of the sum is compared, so a sum of 15 validates a check
            ' digit of 5.
            If Val(Right(CStr(Summe), 1)) = LastDigit Then
                Result = KtoResult.KtoValid
            End If
        Else
            Result = KtoResult.KtoNoCheck
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 25
    '
    ' Gewichtung multiplikativ       2 - 9
    ' Modul                          11
    ' Sonderfall					    0, wenn Rest=11
    '							    0 wenn Rest=10 und ProvInd=8 oder 9
    Public Function Check_Methode_25(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim LastDigit As Integer
        Dim Sum As Integer
        Dim SumOne As Integer
        Dim i As Integer
        Dim Rest As Integer
        Dim ProvInd As Integer
        Dim WOnly As Integer

        ' Filling with blanks instead of zeros is harmless for the sum, because Val of a blank is
        ' 0; the second character is read as ProvInd before the check digit is stripped.
        KontoNr = FillKontoNr(KontoNr, " ")
        ProvInd = Val(Mid(KontoNr, 2, 1))
        LastDigit = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        ' Exactly eight digits directly left of the check digit are consumed from the right with
        ' weights 2 to 9; anything further left is never weighted.
        For i = 2 To 9
            If KontoNr.Length > 0 And i < 10 Then
                WOnly = Val(Right(KontoNr, 1))
                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                SumOne = WOnly * i
                Sum = Sum + SumOne
            End If
        Next i

        ' The rest is the complement 11 - (Sum mod 11). For example, Sum 40 gives 40 mod 11 = 7
        ' and a rest of 4.
        Rest = 11 - (Sum Mod 11)
        ' Sum mod 11 = 0 yields 11, which is mapped to a required check digit of 0.
        If Rest = 11 Then
            Rest = 0
            If Rest = LastDigit Then
                Result = KtoResult.KtoValid
            End If
        ElseIf Rest = 10 Then
            Rest = 0
            If LastDigit = Rest Then
                Result = KtoResult.KtoInvalid
                If ProvInd = 8 Or ProvInd = 9 Then
                    Result = KtoResult.KtoValid
                End If
            End If
        ElseIf Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 26 - ergibt sich aus Verfahren 06
    '
    ' Sonderfall					 führendes "00" wird ans Ende verschoben
    Public Function Check_Methode_26(KontoNr As String) As KtoResult
        KontoNr = FillKontoNr(KontoNr)
        ' A number starting with "00" is shifted two places left with "00" appended, so
        ' "0012345678" becomes "1234567800".
        If Left(KontoNr, 2) = "00" Then
            KontoNr = Mid(KontoNr, 3) + "00"
        End If
        ' Only the first eight characters go to method 06. In the example above that is
        ' "12345678"; unshifted numbers are cut the same way.
        Return Check_Methode_06(Left(KontoNr, 8))
    End Function

    ' Prüfverfahren nach Methode 27
    '
    ' Gewichtung multiplikativ       4 unterschiedliche Gewichtungstabellen
    ' Modul                          10
    ' Sonderfall					     weniger als 10 Stellen: Prüfung gemäß Verfahren 00
    Public Function Check_Methode_27(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim Summe As Integer
        Dim WOnly As Integer

        ' Inputs shorter than ten characters are handed unchanged to method 00; note that no
        ' FillKontoNr call happens on either branch.
        If KontoNr.Length < 10 Then
            Result = Check_Methode_00(KontoNr)
        Else
            Dim TabId As Integer
            ' Row 0 of the table is never used; rows 1 to 4 each map a digit d to the character at
            ' position d+1 of that row.
            Dim Wtab2(4) As String
            Wtab2(1) = "0159374826"
            Wtab2(2) = "0176983254"
            Wtab2(3) = "0184629573"
            Wtab2(4) = "0123456789"

            Dim LastDigit As Integer = CInt(Val(Right(KontoNr, 1)))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)

            TabId = 1
            ' Digits are consumed from the right, cycling through rows 1, 2, 3, 4. For example, a
            ' rightmost digit 7 in row 1 maps to the eighth character of "0159374826", which is 8.
            Do While KontoNr.Length > 0
                WOnly = Val(Right(KontoNr, 1))
                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                Summe = Summe + Val(Mid(Wtab2(TabId), WOnly + 1, 1))
                TabId = TabId + 1
                If TabId > 4 Then
                    TabId = 1
                End If
            Loop

            ' The required check digit is the distance to the next multiple of 10; a sum ending in
            ' 0 yields 10, mapped to 0.
            Dim Rest As Integer = (10 - (Summe Mod 10))
            If Rest = 10 Then
                Rest = 0
            End If
            If Rest = LastDigit Then
                Result = KtoResult.KtoValid
            End If
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 28
    '
    ' Gewichtung multiplikativ       2 - 8
    ' Quersummenbildung ab           keine
    ' Quersummengrenzwert            ohne Belang
    ' Modul wiederholen              ohne Belang
    ' Modul                          11
    ' Sonderfall					     0, wenn Rest=0 oder Rest=1
    Public Function Check_Methode_28(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim Summe As Integer
        Dim SumOne As Integer
        Dim WOnly As Integer

        KontoNr = FillKontoNr(KontoNr)
        ' Only the first eight characters are used, so the check digit is character 8 and
        ' characters 9 and 10 are ignored.
        KontoNr = Left(KontoNr, 8)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        ' Weights run 2 to 8 from the right over characters 7 down to 1; with seven digits the
        ' reset to 2 is never reached.
        Dim Gewicht As Integer = 2
        Do While KontoNr.Length > 0
            WOnly = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            SumOne = WOnly * Gewicht
            Summe = Summe + SumOne
            Gewicht = Gewicht + 1
            If Gewicht > 8 Then
                Gewicht = 2
            End If
        Loop

        ' A remainder of 0 or 1 requires check digit 0; otherwise the complement is used. For
        ' example, a sum of 50 leaves 6, so the check digit must be 5.
        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 0 Or Summe Mod 11 = 1 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 29
    '
    ' Gewichtung multiplikativ       4 unterschiedliche Gewichtungstabellen
    ' Modul                          10
    Public Function Check_Methode_29(KontoNr As String) As KtoResult
        ' The same digit-mapping table as method 27, but without its length branch and without
        ' FillKontoNr, so the number is processed exactly as given.
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim TabId As Integer
        Dim Wtab2(4) As String
        Wtab2(1) = "0159374826"
        Wtab2(2) = "0176983254"
        Wtab2(3) = "0184629573"
        Wtab2(4) = "0123456789"

        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        Dim Summe As Integer
        Dim WOnly As Integer
        TabId = 1
        Do While KontoNr.Length > 0
            WOnly = CInt(Val(Right(KontoNr, 1)))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            Summe = CInt(Summe + Val(Mid(Wtab2(TabId), WOnly + 1, 1)))
            TabId = TabId + 1
            If TabId > 4 Then
                TabId = 1
            End If
        Loop

        Dim Rest As Integer = 10 - (Summe Mod 10)
        If Rest = 10 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 30
    '
    ' Gewichtung multiplikativ       200001212
    ' Quersummenbildung ab           keine
    ' Modul                          10
    Public Function Check_Methode_30(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Produkt As Integer
        Dim Summe As Integer

        ' The code then treats the filled number positionally: characters 1 to 9 are weighted and
        ' the tenth is the check digit.
        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        ' Each position has its own weight. Zeros drop characters 2 to 5 from the sum, so only
        ' characters 1 and 6 to 9 count.
        Dim Gewicht As String = "200001212"
        For i = 1 To 9
            Produkt = CInt(Val(Mid(KontoNr, i, 1)) * Val(Mid(Gewicht, i, 1)))
            Summe = Summe + Produkt
        Next i

        ' Uses only the last decimal digit of the sum. For example, weighted digits 3,4,5,6,7 give
        ' 6+4+10+6+14 = 40, a last digit of 0, a rest of 10 and so check digit 0.
        Dim Rest As Integer = CInt(10.0R - Val(Right(CStr(Summe), 1)))
        If Rest = 10 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 31
    '
    ' Gewichtung multiplikativ       9 - 1
    ' Quersummenbildung ab           keine
    ' Modul                          11
    Public Function Check_Methode_31(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim Summe As Integer

        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        ' Weights count down 9, 8, 7 from the right, so for the nine digits left of the check
        ' digit they run 9 to 1 without a reset.
        Dim Gewicht As Integer = 9
        While KontoNr.Length > 0
            Dim WOnly As Integer = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            Dim SumOne As Integer = WOnly * Gewicht
            Summe = Summe + SumOne
            Gewicht = Gewicht - 1
        End While

        ' The remainder itself, not its complement, is the check digit. For example, a sum of 57
        ' requires 2, and a remainder of 10 can never match a single digit.
        Dim Rest As Integer = Summe Mod 11
        If Summe Mod 11 = 0 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 32 - ergibt sich aus Verfahren 06
    '
    ' Geprüft wird ab der 4. Stelle
    Public Function Check_Methode_32(KontoNr As String) As KtoResult
        ' Drops the first three characters of the filled number and checks the rest with method
        ' 06.
        KontoNr = Mid(FillKontoNr(KontoNr), 4)
        Return Check_Methode_06(KontoNr)
    End Function

    ' Prüfverfahren nach Methode 33 - ergibt sich aus Verfahren 06
    '
    ' Geprüft wird ab der 5. Stelle
    Public Function Check_Methode_33(KontoNr As String) As KtoResult
        ' Drops the first four characters of the filled number and checks the rest with method 06.
        KontoNr = Mid(FillKontoNr(KontoNr), 5)
        Return Check_Methode_06(KontoNr)
    End Function

    ' Prüfverfahren nach Methode 34
    '
    ' Gewichtung multiplikativ       2 4 8 5 A 9 7
    ' Quersummenbildung ab keine
    ' Quersummengrenzwert      ohne Belang
    ' Modul wiederholen        ohne Belang
    ' Modul                    11
    Public Function Check_Methode_34(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim Summe As Integer
        Dim SumOne As Integer
        Dim WOnly As Integer
        Dim Gewicht As String

        ' Only the first eight characters count, so character 8 is the check digit.
        KontoNr = Left(FillKontoNr(KontoNr), 8)
        Dim Lastdigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        ' The weight string is consumed from its left while digits come from the right of the
        ' number. Character 7 gets weight 2, and character 1 gets 7. "A" stands for weight 10.
        Gewicht = "2485A97"
        While Len(KontoNr) > 0
            WOnly = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            If Left(Gewicht, 1) = "A" Then
                SumOne = WOnly * 10
            Else
                SumOne = CInt(WOnly * Val(Left(Gewicht, 1)))
            End If
            Gewicht = Mid(Gewicht, 2)
            Summe = Summe + SumOne
        End While

        ' A remainder of 0 or 1 requires check digit 0; any other remainder r requires 11 - r.
        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 0 Or Summe Mod 11 = 1 Then
            Rest = 0
        End If
        If Rest = Lastdigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 35
    '
    ' Gewichtung multiplikativ       2 - 10
    ' Modul                          11
    ' Sonderfall					     Rest=10: 9. und 10. Stelle müssen gleich sein
    Public Function Check_Methode_35(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim CpyKtoNr As String

        KontoNr = FillKontoNr(KontoNr)
        ' Keeps the full number, because the loop below consumes KontoNr and the remainder-10 case
        ' needs characters 9 and 10 afterwards.
        CpyKtoNr = KontoNr
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        i = 2
        ' Weights grow from 2 upward without a reset, so nine digits receive weights 2 to 10 from
        ' the right.
        While KontoNr.Length > 0
            Dim WOnly As Integer = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            Produkt = WOnly * i
            Summe = Summe + Produkt
            i = i + 1
        End While

        ' As in method 31, the remainder is the check digit directly. A remainder of 10 (e.g., a
        ' sum of 54) is accepted only when characters 9 and 10 are equal.
        Dim Rest As Integer = Summe Mod 11
        If Rest = 10 Then
            KontoNr = CpyKtoNr
            If Mid(KontoNr, 9, 1) = Mid(KontoNr, 10, 1) Then
                Result = KtoResult.KtoValid
            End If
        ElseIf LastDigit = Rest Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 36
    '
    ' Gewichtung multiplikativ       5 8 4 2
    ' Quersummenbildung ab keine
    ' Quersummengrenzwert      ohne Belang
    ' Modul wiederholen        ohne Belang
    ' Modul                    11
    Public Function Check_Methode_36(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As String

        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        ' Only characters 6 to 9 are weighted, with the check digit still taken from the end of
        ' the filled number.
        KontoNr = Mid(KontoNr, 6, 4)

        Gewicht = "5842"
        ' Weights are paired with digits by position, so the step direction does not affect the
        ' sum. For example, digits 1,2,3,4 give 5+16+12+8 = 41, remainder 8, check digit 3.
        For i = 4 To 1 Step -1
            Produkt = CInt(Val(Mid(KontoNr, i, 1)) * Val(Mid(Gewicht, i, 1)))
            Summe = Summe + Produkt
        Next i

        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 1 Or Summe Mod 11 = 0 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 37
    '
    ' Gewichtung multiplikativ       A 5 8 4 2
    ' Quersummenbildung ab keine
    ' Quersummengrenzwert      ohne Belang
    ' Modul wiederholen        ohne Belang
    ' Modul                    11
    ' Sonderfall					     0, wenn Rest=0 oder Rest=1
    Public Function Check_Methode_37(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As String
        Dim Dig As Integer

        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        ' Characters 5 to 9 are weighted 10, 5, 8, 4, 2 position by position, with "A" meaning 10.
        ' The remainder rule is the same as method 36.
        KontoNr = Mid(KontoNr, 5, 5)

        Gewicht = "A5842"
        For i = 5 To 1 Step -1
            Dig = CInt(Val(Mid(KontoNr, i, 1)))
            If Mid(Gewicht, i, 1) = "A" Then
                Produkt = Dig * 10
            Else
                Produkt = CInt(Dig * Val(Mid(Gewicht, i, 1)))
            End If
            Summe = Summe + Produkt
        Next i

        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 1 Or Summe Mod 11 = 0 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 38
    '
    ' Gewichtung multiplikativ       9 A 5 8 4 2
    ' Quersummenbildung ab keine
    ' Quersummengrenzwert      ohne Belang
    ' Modul wiederholen        ohne Belang
    ' Modul                    11
    ' Sonderfall					     0, wenn Rest=0 oder Rest=1
    Public Function Check_Methode_38(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As String
        Dim Dig As Integer

        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        ' Characters 4 to 9 are weighted 9, 10, 5, 8, 4, 2; this extends the method 37 pattern by
        ' one position on the left.
        KontoNr = Mid(KontoNr, 4, 6)

        Gewicht = "9A5842"
        For i = 6 To 1 Step -1
            Dig = CInt(Val(Mid(KontoNr, i, 1)))
            If Mid(Gewicht, i, 1) = "A" Then
                Produkt = Dig * 10
            Else
                Produkt = CInt(Dig * Val(Mid(Gewicht, i, 1)))
            End If
            Summe = Summe + Produkt
        Next i

        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 1 Or Summe Mod 11 = 0 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 39
    '
    ' Gewichtung multiplikativ       7 9 A 5 8 4 2
    ' Quersummenbildung ab keine
    ' Quersummengrenzwert      ohne Belang
    ' Modul wiederholen        ohne Belang
    ' Modul                    11
    ' Sonderfall					     0, wenn Rest=0 oder Rest=1
    Public Function Check_Methode_39(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As String
        Dim Dig As Integer

        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        ' Characters 3 to 9 are weighted 7, 9, 10, 5, 8, 4, 2 position by position.
        KontoNr = Mid(KontoNr, 3, 7)

        Gewicht = "79A5842"
        For i = 7 To 1 Step -1
            Dig = CInt(Val(Mid(KontoNr, i, 1)))
            If Mid(Gewicht, i, 1) = "A" Then
                Produkt = Dig * 10
            Else
                Produkt = CInt(Dig * Val(Mid(Gewicht, i, 1)))
            End If
            Summe = Summe + Produkt
        Next i

        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 1 Or Summe Mod 11 = 0 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 40
    '
    ' Gewichtung multiplikativ       6 3 7 9 A 5 8 4 2
    ' Quersummenbildung ab keine
    ' Quersummengrenzwert      ohne Belang
    ' Modul wiederholen        ohne Belang
    ' Modul                    11
    ' Sonderfall					     0, wenn Rest=0 oder Rest=1
    Public Function Check_Methode_40(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As String
        Dim Dig As Integer

        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        ' All nine characters before the check digit are weighted 6, 3, 7, 9, 10, 5, 8, 4, 2.
        KontoNr = Left(KontoNr, 9)

        Gewicht = "6379A5842"
        For i = 9 To 1 Step -1
            Dig = CInt(Val(Mid(KontoNr, i, 1)))
            If Mid(Gewicht, i, 1) = "A" Then
                Produkt = Dig * 10
            Else
                Produkt = CInt(Dig * Val(Mid(Gewicht, i, 1)))
            End If
            Summe = Summe + Produkt
        Next i

        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 1 Or Summe Mod 11 = 0 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 41 - ergibt sich aus Verfahren 00
    '
    ' Sonderfall					     Prüfung ab der 4. Stelle,
    '							    wenn diese "9" ist
    Public Function Check_Methode_41(KontoNr As String) As KtoResult
        KontoNr = FillKontoNr(KontoNr)
        ' When the fourth character is 9, only the number from that character on goes to method
        ' 00; otherwise the whole filled number does.
        If Mid(KontoNr, 4, 1) = "9" Then
            KontoNr = Mid(KontoNr, 4)
        End If
        Return Check_Methode_00(KontoNr)
    End Function

    ' Prüfverfahren nach Methode 42
    '
    ' Gewichtung multiplikativ       2 - 9
    ' Quersummenbildung ab keine
    ' Quersummengrenzwert      ohne Belang
    ' Modul wiederholen        ohne Belang
    ' Modul                    11
    Public Function Check_Methode_42(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As Integer

        ' No FillKontoNr call here, so the number's own length decides how many digits are
        ' weighted; weights cycle 2 to 9 from the right.
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        Gewicht = 2
        While KontoNr.Length > 0
            Dim WOnly As Integer = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            Produkt = Gewicht * WOnly
            Summe = Summe + Produkt
            Gewicht = Gewicht + 1
            If Gewicht > 9 Then
                Gewicht = 2
            End If
        End While

        ' A remainder of 0 or 1 requires check digit 0, otherwise 11 minus the remainder.
        Dim Rest As Integer = (11 - (Summe Mod 11))
        If Summe Mod 11 = 1 Or Summe Mod 11 = 0 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 43
    '
    ' Gewichtung multiplikativ       1 - 9
    ' Modul                         10
    Public Function Check_Methode_43(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As Integer

        ' Also works on the unfilled input. Weights cycle 1 to 9 from the right, and the check
        ' digit is the complement of the sum to the next multiple of 10.
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        Gewicht = 1
        While KontoNr.Length > 0
            Dim WOnly As Integer = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            Produkt = Gewicht * WOnly
            Summe = Summe + Produkt
            Gewicht = Gewicht + 1
            If Gewicht > 9 Then
                Gewicht = 1
            End If
        End While

        Dim Rest As Integer = (10 - (Summe Mod 10))
        If Rest = 10 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 44
    '
    ' Gewichtung multiplikativ       2 4 8 5 A
    ' Quersummenbildung ab keine
    ' Modul                    11
    ' Sonderfall					 0, wenn Rest=11
    '							    0, wenn Rest=10
    Public Function Check_Methode_44(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        Dim i As Integer
        Dim Summe As Integer
        Dim Produkt As Integer
        Dim Gewicht As String
        Dim Dig As Integer

        ' Characters 5 to 9 are consumed from the right while the weight index rises. Character 9
        ' gets 2, then 4, 8 and 5, and character 5 gets 10.
        Gewicht = "2485A"
        KontoNr = FillKontoNr(KontoNr)
        Dim LastDigit As Integer = Val(Right(KontoNr, 1))
        KontoNr = Mid(KontoNr, 5, 5)

        i = 1
        While KontoNr.Length > 0
            Dig = CInt(Val(Right(KontoNr, 1)))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            If Mid(Gewicht, i, 1) = "A" Then
                Produkt = Dig * 10
            Else
                Produkt = CInt(Dig * Val(Mid(Gewicht, i, 1)))
            End If
            Summe = Summe + Produkt
            i = i + 1
        End While

        Dim Rest As Integer = (11 - (Summe Mod 11))
        ' Sum mod 11 of 0 gives 11 and of 1 gives 10; both map to check digit 0.
        If Rest = 10 Or Rest = 11 Then
            Rest = 0
        End If
        If Rest = LastDigit Then
            Result = KtoResult.KtoValid
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 45 - ergibt sich aus Verfahren 00
    '
    ' Sonderfall					    keine Prüfung bei "0" an 1. Stelle,
    '							    "1" an 5. Stelle oder "48" am Anfang
    Public Function Check_Methode_45(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Any of the three patterns on the filled number returns KtoNoCheck without calculating;
        ' otherwise method 00 decides.
        If Left(KontoNr, 1) = "0" Or Mid(KontoNr, 5, 1) = "1" _
            Or Left(KontoNr, 2) = "48" Then
            Result = KtoResult.KtoNoCheck
        Else
            Result = Check_Methode_00(KontoNr)
        End If

        Return Result
    End Function

    ' Prüfverfahren nach Methode 46 - ergibt sich aus Verfahren 06
    '
    ' Geprüft werden die Stellen 3 - 8
    Public Function Check_Methode_46(KontoNr As String) As KtoResult
        ' Checks characters 3 to 8 with method 06.
        KontoNr = Mid(FillKontoNr(KontoNr), 3, 6)
        Return Check_Methode_06(KontoNr)
    End Function

    ' Prüfverfahren nach Methode 47 - ergibt sich aus Verfahren 06
    '
    ' Geprüft werden die Stellen 4 - 9
    Public Function Check_Methode_47(KontoNr As String) As KtoResult
        ' Checks characters 4 to 9 with method 06.
        KontoNr = Mid(FillKontoNr(KontoNr), 4, 6)
        Return Check_Methode_06(KontoNr)
    End Function

    ' Prüfverfahren nach Methode 48 - ergibt sich aus Verfahren 06
    '
    ' Geprüft werden die Stellen 3 - 9
    Public Function Check_Methode_48(KontoNr As String) As KtoResult
        ' Checks characters 3 to 9 with method 06.
        KontoNr = Mid(FillKontoNr(KontoNr), 3, 7)
        Return Check_Methode_06(KontoNr)
    End Function

    ' Prüfverfahren nach Methode 49
    '
    ' Berechnung nach Methode 00 und 01
    Public Function Check_Methode_49(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid
        ' Method 01 runs only when method 00 returns exactly KtoInvalid; any other result of
        ' method 00 is returned as is.
        Result = Check_Methode_00(KontoNr)
        If Result = KtoResult.KtoInvalid Then
            Result = Check_Methode_01(KontoNr)
        End If
        Return Result
    End Function

    'Prüfverfahren nach Methode 50 - ergibt sich aus Verfahren 06
    '
    'Besonderheit: bei "000" am Anfang zweite Prüfung mit angehängtem "000"
    Public Function Check_Methode_50(KontoNr As String) As KtoResult
        Dim Result As KtoResult = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' The first try checks characters 1 to 7 with method 06.
        Result = Check_Methode_06(Left(KontoNr, 7))
        If Result = KtoResult.KtoInvalid Then
            ' Only on an invalid first result and a leading "000", the number is shifted three
            ' places left with "000" appended. For example, "0001234567" becomes "1234567000" and
            ' "1234567" is checked again.
            If Left(KontoNr, 3) = "000" Then
                KontoNr = Mid(KontoNr, 4) + "000"
                Result = Check_Methode_06(Left(KontoNr, 7))
            End If
        End If

        Return Result
    End Function


#End Region

End Class
