' Validates the trailing check digit of an account-number string. Each Check_Methode_XX function
' picks a scheme by leading digits or fixed ranges, or runs several schemes in turn until one
' accepts, and returns a KtoResult of KtoValid, KtoInvalid or KtoNoCheck. Every function except B0
' and D2 first passes its argument through FillKontoNr, so the position-based tests (Left, Mid,
' Right) work on that normalised form. Only C7 touches shared state: it writes the class field
' _NewKontoNr. Option Strict Off lets the Double returned by Val be stored in Integer variables
' without explicit conversion.
Option Strict Off
Option Explicit On

Partial Friend Class clsKtoCheck

    ''' <summary>
    ''' Uses OhneNullen instead of FillKontoNr, so the length test below works on that function's
    ''' result.
    ''' </summary>
    Function Check_Methode_B0(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = OhneNullen(KontoNr)
        ' Anything shorter than ten characters, or starting with 8, is rejected before any digit
        ' test.
        If KontoNr.Length < 10 Or Left(KontoNr, 1) = "8" Then
            ret = KtoResult.KtoInvalid
            GoTo GoExit
        End If

        'Test für Filibr. Ausnahmen Methode A bzw. B
        If InStr("1236", Mid(KontoNr, 8, 1)) > 0 Then
            ' A digit 1, 2, 3 or 6 at position 8 is accepted without any checksum.
            ret = KtoResult.KtoValid
        Else
            ' Method 06 receives the OhneNullen form, not a padded one.
            ret = Check_Methode_06(KontoNr)
        End If

GoExit:
        Check_Methode_B0 = ret

    End Function

    ''' <summary>
    ''' Tries methods 05, 01 and 00 in that order. Any result other than KtoValid, including
    ''' KtoNoCheck, passes the number on to the next method, and the last method's result is
    ''' returned.
    ''' </summary>
    Function Check_Methode_B1(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ret = Check_Methode_05(KontoNr)
        If ret <> KtoResult.KtoValid Then
            ret = Check_Methode_01(KontoNr)
            If ret <> KtoResult.KtoValid Then ret = Check_Methode_00(KontoNr)
        End If

        Check_Methode_B1 = ret

    End Function

    Function Check_Methode_B2(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Leading digits 0 to 7 use method 02, while 8 and 9 use method 00. Val of a non-digit
        ' gives 0, so such a value takes the method 02 path.
        If Val(Left(KontoNr, 1)) < 8 Then
            ret = Check_Methode_02(KontoNr)
        Else
            ret = Check_Methode_00(KontoNr)
        End If

        Check_Methode_B2 = ret

    End Function

    Function Check_Methode_B3(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Leading digits 0 to 8 go to method 32, and only 9 goes to method 06.
        If Val(Left(KontoNr, 1)) < 9 Then
            ret = Check_Methode_32(KontoNr)
        Else
            ret = Check_Methode_06(KontoNr)
        End If

        Check_Methode_B3 = ret

    End Function

    Function Check_Methode_B4(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' The opposite split to B2: only a leading 9 uses method 00, and every other digit uses
        ' method 02.
        If Val(Left(KontoNr, 1)) = 9 Then
            ret = Check_Methode_00(KontoNr)
        Else
            ret = Check_Methode_02(KontoNr)
        End If

        Check_Methode_B4 = ret

    End Function

    ''' <summary>
    ''' Computes its own weighted sum and falls back to method 00 only for numbers not starting with
    ''' 8 or 9.
    ''' </summary>
    Function Check_Methode_B5(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        Dim Wert As Integer
        Dim i As Integer
        Dim x As Integer
        Dim Neu As String
        Dim Prf As Integer

        KontoNr = FillKontoNr(KontoNr)

        ' Keeps the whole number, because the loop below consumes KontoNr one digit at a time and
        ' the fallback needs the original.
        Neu = KontoNr
        Prf = Val(Right(KontoNr, 1))

        'Prüfziffer dranschneiden
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)

        'Prüfsumme ermitteln
        i = 7
' Walks the nine body digits from right to left with weights cycling 7, 3, 1. For "0000000123" the
' body is "000000012", giving 2*7 + 1*3 = 17.
DoLoop:
        If KontoNr.Length > 0 Then
            x = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            x = x * i
            Wert = Wert + x
            If i = 7 Then
                i = 3
            ElseIf i = 3 Then
                i = 1
            Else
                i = 7
            End If
            GoTo DoLoop
        End If

        ' Takes the last digit of the sum and subtracts it from 10, with 10 mapped to 0. For the
        ' sum 17 this gives 10 - 7 = 3, which matches the final digit 3, so the number is valid.
        Wert = 10 - Val(Right(CStr(Wert), 1))
        If Wert = 10 Then Wert = 0
        If Wert <> Prf Then

            ' On a mismatch, a leading 8 or 9 is final, and any other leading digit gets a second
            ' chance with method 00 on the unchanged number.
            If Left(Neu, 1) = "8" Or Left(Neu, 1) = "9" Then
                ret = KtoResult.KtoInvalid
                GoTo GoExit
            Else
                KontoNr = Neu
                ret = Check_Methode_00(KontoNr)
            End If
        Else
            ret = KtoResult.KtoValid
        End If

GoExit:
        Check_Methode_B5 = ret
    End Function

    Function Check_Methode_B6(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' A nonzero first character uses method 20 on the padded form. A leading 0 uses method 53
        ' on the OhneNullen form instead.
        If Left(KontoNr, 1) <> "0" Then
            ret = Check_Methode_20(KontoNr)
        Else
            KontoNr = OhneNullen(KontoNr)
            ret = Check_Methode_53(KontoNr)
        End If

        Check_Methode_B6 = ret
    End Function

    Function Check_Methode_B7(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' These are string comparisons, character by character, so the ranges only match
        ' numerically for ten-character values such as "0001234567".
        If (KontoNr >= "0001000000" And KontoNr <= "0005999999") Or (KontoNr >= "0700000000" And KontoNr <= "0899999999") Then
            ret = Check_Methode_01(KontoNr)
            ' Any non-valid result from method 01, including KtoNoCheck, is turned into
            ' KtoInvalid. Outside the ranges, no check is done at all.
            If ret <> KtoResult.KtoValid Then ret = KtoResult.KtoInvalid
        Else
            ret = KtoResult.KtoNoCheck
        End If

        Check_Methode_B7 = ret
    End Function

    Function Check_Methode_B8(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' Tries method 20 and then method 29, each time when the result is not KtoValid.
        ret = Check_Methode_20(KontoNr)
        If ret <> KtoResult.KtoValid Then
            ret = Check_Methode_29(KontoNr)
            If ret <> KtoResult.KtoValid Then
                ' Only after both methods fail are prefixes 51 to 59 and 901 to 910 excused as
                ' KtoNoCheck. Other prefixes keep method 29's result.
                If Val(Left(KontoNr, 2)) >= 51 And Val(Left(KontoNr, 2)) <= 59 Then
                    ret = KtoResult.KtoNoCheck
                ElseIf Val(Left(KontoNr, 3)) >= 901 And Val(Left(KontoNr, 3)) <= 910 Then
                    ret = KtoResult.KtoNoCheck
                End If
            End If
        End If

        Check_Methode_B8 = ret
    End Function

    Function Check_Methode_B9(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        Dim Wert As Integer
        Dim Index As Integer
        Dim x As Integer
        Dim Prf As Integer
        Dim y As Integer

        KontoNr = FillKontoNr(KontoNr)

        ' Accepts only numbers that start with exactly two or three zeros. A nonzero first pair,
        ' or four leading zeros, is rejected at once.
        If Left(KontoNr, 2) <> "00" Or Left(KontoNr, 4) = "0000" Then
            ret = KtoResult.KtoInvalid
            GoTo GoExit
        End If


        ' Exactly three leading zeros choose the second variant. With two leading zeros, execution
        ' falls through into the first variant.
        If Left(KontoNr, 3) = "000" Then
            GoTo Variante_Zwei
        End If

Variante_Eins:
        Prf = Val(Right(KontoNr, 1))
        ' Takes positions 3 to 9, which are the seven digits between the leading zeros and the
        ' check digit.
        KontoNr = Mid(KontoNr, 3, 7)
        Index = 1
        y = 0

Schleife_1:
        If KontoNr.Length > 0 Then
            x = Val(Left(KontoNr, 1))
            KontoNr = Mid(KontoNr, 2)
            ' Each digit is multiplied by a weight cycling 1, 2, 3 from the left, the weight is
            ' added, and the result is reduced mod 11 before summing. For "0012345678" the terms
            ' are 2, 6, 1, 5, 1, 10 and 8, which sum to 33.
            x = (x * Index) + Index
            y = x Mod 11
            Wert = Wert + y
            Index = Index + 1
            If Index > 3 Then Index = 1
            GoTo Schleife_1
        End If
        ' The last digit of the sum is compared first. If it differs, the value plus 5 (mod 10) is
        ' tried. For 33 the first candidate 3 differs from 8, but 3 + 5 = 8 matches, so
        ' "0012345678" is valid.
        y = Wert Mod 10
        If y <> Prf Then
            y = y + 5
            If y >= 10 Then y = y - 10
        End If
        If Prf = y Then
            ret = KtoResult.KtoValid
        End If
        ' Skips the second variant. ret is still KtoInvalid unless the comparison above succeeded.
        GoTo GoExit
Variante_Zwei:
        Prf = Val(Right(KontoNr, 1))
        ' Takes positions 4 to 9, the six digits after the three leading zeros, weighted 6 down to
        ' 1 from the left.
        KontoNr = Mid(KontoNr, 4, 6)
        Index = 6
        y = 0

Schleife_2:
        If KontoNr.Length > 0 Then
            Wert = Val(Left(KontoNr, 1))
            KontoNr = Mid(KontoNr, 2)
            x = Wert * Index
            y = y + x
            Index = Index - 1
            GoTo Schleife_2
        End If
        ' The remainder mod 11 can be 10, which never equals a single check digit. It is therefore
        ' compared as 10 + 5 - 10 = 5.
        y = y Mod 11
        If y <> Prf Then
            y = y + 5
            If y >= 10 Then y = y - 10
        End If
        If Prf = y Then
            ret = KtoResult.KtoValid
            GoTo GoExit
        End If

GoExit:
        Check_Methode_B9 = ret
    End Function

    Function Check_Methode_C0(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' Method 52 runs only for exactly two leading zeros, and it receives the last eight
        ' characters. Method 20 on the whole number is the fallback for every other case and for
        ' any non-valid result.
        If Left(KontoNr, 2) = "00" And Left(KontoNr, 3) <> "000" Then
            ret = Check_Methode_52(Mid(KontoNr, 3))
        End If
        If ret <> KtoResult.KtoValid Then ret = Check_Methode_20(KontoNr)
        Check_Methode_C0 = ret
    End Function

    Function Check_Methode_C1(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        Dim z As Integer
        Dim x As Integer
        Dim w As Integer
        Dim Prf As Integer
        Dim i As Integer
        Dim y As Integer

        KontoNr = FillKontoNr(KontoNr)
        ' Numbers not starting with 5 are handled entirely by method 17.
        If Left(KontoNr, 1) <> "5" Then
            ret = Check_Methode_17(KontoNr)
            GoTo GoExit
        End If

        z = 1
        Prf = Val(Mid(KontoNr, 10, 1))

        ' Weights alternate 1, 2 from the left over positions 1 to 9. Products of 10 or more at
        ' even positions, the ones weighted 2, go through Quersumme.
        For i = 1 To 9
            x = Val(Mid(KontoNr, i, 1)) * z
            If x >= 10 And (i = 2 Or i = 4 Or i = 6 Or i = 8) Then
                x = Quersumme(x)
            End If
            w = w + x
            If z = 1 Then
                z = 2
            Else
                z = 1
            End If
        Next i

        ' Because the first digit is 5 with weight 1, w is at least 5 here, so w - 1 stays
        ' positive for the Mod below.
        w = w - 1
        ' Mod binds tighter than subtraction, so this is 10 minus the remainder. A remainder of 0
        ' would give 10 and is forced to 0. For "5000000006", w - 1 = 4, so y = 6, which matches
        ' the last digit.
        y = 10 - w Mod 11
        If w Mod 11 = 0 Then y = 0
        If Prf = y Then
            ret = KtoResult.KtoValid
        End If

GoExit:
        Check_Methode_C1 = ret
    End Function

    Function Check_Methode_C2(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Tries methods 22, 00 and 04, each time when the result is not KtoValid.
        ret = Check_Methode_22(KontoNr)
        If ret <> KtoResult.KtoValid Then
            ret = Check_Methode_00(KontoNr)
            If ret <> KtoResult.KtoValid Then
                ret = Check_Methode_04(KontoNr)
            End If
        End If

        Check_Methode_C2 = ret
    End Function

    Function Check_Methode_C3(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' A leading 9 selects method 58, and every other leading digit selects method 00.
        If Left(KontoNr, 1) <> "9" Then
            ret = Check_Methode_00(KontoNr)
            GoTo GoExit
        End If
        ret = Check_Methode_58(KontoNr)

GoExit:
        Check_Methode_C3 = ret
    End Function

    Function Check_Methode_C4(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' Same split as C3, but non-9 numbers use method 15 instead of method 00.
        If Left(KontoNr, 1) <> "9" Then
            ret = Check_Methode_15(KontoNr)
            GoTo GoExit
        End If
        ret = Check_Methode_58(KontoNr)

GoExit:
        Check_Methode_C4 = ret
    End Function

    Function Check_Methode_C5(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' The branches are tested in order, so a number matching the first pattern never reaches
        ' the later ones. Four zeros followed by 1 to 8, or one zero followed by 1 to 8, go to
        ' method 75.
        If (Left(KontoNr, 4) = "0000" And Val(Mid(KontoNr, 5, 1)) > 0 And Val(Mid(KontoNr, 5, 1)) < 9) Or _
           (Left(KontoNr, 1) = "0" And Val(Mid(KontoNr, 2, 1)) > 0 And Val(Mid(KontoNr, 2, 1)) < 9) Then
            ret = Check_Methode_75(KontoNr)

        ElseIf InStr("14569", Left(KontoNr, 1)) > 0 And Len(KontoNr) = 10 Then
            ret = Check_Methode_29(KontoNr)

        ElseIf Left(KontoNr, 1) = "3" And Len(KontoNr) = 10 Then
            ret = Check_Methode_00(KontoNr)

        ElseIf Left(KontoNr, 2) = "00" And InStr("345", Mid(KontoNr, 3, 1)) > 0 Then
            ret = KtoResult.KtoNoCheck

        ElseIf (Left(KontoNr, 2) = "70" Or Left(KontoNr, 2) = "85") And Len(KontoNr) = 10 Then
            ret = KtoResult.KtoNoCheck

        Else
            ' Any pattern not listed, for example a leading 2, 7 or 8 that does not start with 70
            ' or 85, is invalid.
            ret = KtoResult.KtoInvalid

        End If

        Check_Methode_C5 = ret
    End Function

    Function Check_Methode_C6(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        Dim f As Double
        ' Val of a single character is 0 to 9, and a non-digit gives 0, so exactly one branch
        ' below always runs.
        f = Val(Left(KontoNr, 1))
        If f = 0 Then
            ' Each leading digit is replaced by a fixed seven-digit prefix, and the remaining
            ' characters are appended. Method 00 therefore checks a string longer than the input,
            ' for example 16 characters from a ten-character number.
            KontoNr = "4451970" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 1 Then
            KontoNr = "4451981" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 2 Then
            KontoNr = "4451992" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 3 Then
            KontoNr = "4451993" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 4 Then
            KontoNr = "4344992" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 5 Then
            KontoNr = "4344990" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 6 Then
            KontoNr = "4344991" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 7 Then
            KontoNr = "5499570" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 8 Then
            KontoNr = "4451994" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        ElseIf f = 9 Then
            KontoNr = "5499579" & Mid(KontoNr, 2)
            ret = Check_Methode_00(KontoNr)
        End If

        Check_Methode_C6 = ret
    End Function

    Function Check_Methode_C7(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Method 06 runs only when method 63 returns exactly KtoInvalid. A KtoNoCheck from method
        ' 63 is returned unchanged.
        ret = Check_Methode_63(KontoNr)
        If ret = KtoResult.KtoInvalid Then
            ret = Check_Methode_06(KontoNr)
            If ret = KtoResult.KtoValid Then
                ' The shared field _NewKontoNr is set to "0" only when method 06 accepts;
                ' otherwise it is left as it was.
                _NewKontoNr = "0"
            End If
        End If

        Check_Methode_C7 = ret
    End Function

    Public Function Check_Methode_C8(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Tries methods 00, 04 and 07 in that order. Unlike B1 or C2, it moves on only on
        ' KtoInvalid, so a KtoNoCheck stops the chain.
        ret = Check_Methode_00(KontoNr)
        If ret = KtoResult.KtoInvalid Then
            ret = Check_Methode_04(KontoNr)
            If ret = KtoResult.KtoInvalid Then
                ret = Check_Methode_07(KontoNr)
            End If
        End If

        Check_Methode_C8 = ret
    End Function

    Function Check_Methode_C9(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid


        KontoNr = FillKontoNr(KontoNr)
        ' Method 07 runs only when method 00 returns exactly KtoInvalid.
        ret = Check_Methode_00(KontoNr)
        If ret = KtoResult.KtoInvalid Then
            ret = Check_Methode_07(KontoNr)
        End If

        Check_Methode_C9 = ret
    End Function

    Function Check_Methode_D0(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Numbers starting with 57 are exempt from checking, and all others go to method 20.
        If Left(KontoNr, 2) <> "57" Then
            ret = Check_Methode_20(KontoNr)
            GoTo GoExit
        End If
        ret = KtoResult.KtoNoCheck

GoExit:
        Check_Methode_D0 = ret
    End Function

    Function Check_Methode_D1(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' A leading 8 is rejected. Otherwise a fixed six-digit prefix is prepended, and method 00
        ' checks the longer string.
        If Val(Left(KontoNr, 1)) = 8 Then
            ret = KtoResult.KtoInvalid
            GoTo GoExit
        End If
        KontoNr = "436338" & KontoNr
        ret = Check_Methode_00(KontoNr)

GoExit:
        Check_Methode_D1 = ret
    End Function

    Function Check_Methode_D2(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        ' Passes KontoNr to methods 95, 00 and 68 without calling FillKontoNr first, moving on
        ' only on KtoInvalid.
        ret = Check_Methode_95(KontoNr)
        If ret = KtoResult.KtoInvalid Then
            ret = Check_Methode_00(KontoNr)
            If ret = KtoResult.KtoInvalid Then
                ret = Check_Methode_68(KontoNr)
            End If
        End If

        Check_Methode_D2 = ret
    End Function

    Function Check_Methode_D3(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Method 27 runs only when method 00 returns exactly KtoInvalid.
        ret = Check_Methode_00(KontoNr)
        If ret = KtoResult.KtoInvalid Then
            ret = Check_Methode_27(KontoNr)
        End If

        Check_Methode_D3 = ret
    End Function

    Function Check_Methode_D4(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' A leading 0 (or a non-digit, since Val gives 0) is rejected. Otherwise a fixed six-digit
        ' prefix is prepended before method 00.
        If Val(Left(KontoNr, 1)) = 0 Then
            ret = KtoResult.KtoInvalid
            GoTo GoExit
        End If
        KontoNr = "428259" & KontoNr
        ret = Check_Methode_00(KontoNr)

GoExit:
        Check_Methode_D4 = ret
    End Function

    Function Check_Methode_D5(KontoNr As String) As KtoResult

        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid


        Dim Wert As Integer
        Dim Index As Integer
        Dim x As Integer
        Dim Neu As String
        Dim Prf As Integer

        KontoNr = FillKontoNr(KontoNr)

        ' Neu keeps the full number because each loop below consumes KontoNr, and the later
        ' variants restart from Neu.
        Neu = KontoNr
        ' When positions 3 and 4 are "99", the first two characters are zeroed and a mod-11 check
        ' over the remaining nine body digits decides.
        If Mid(KontoNr, 3, 2) = "99" Then
            KontoNr = "00" & Mid(KontoNr, 3)

            Prf = Val(Right(KontoNr, 1))
            'Prüfziffer dranschneiden
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            'Prüfsumme ermitteln
            Index = 2
            ' Weights cycle 2 to 8 from the right. For "1299000016" the body becomes "009900001",
            ' and the sum is 1*2 + 9*7 + 9*8 = 137.
            While KontoNr.Length > 0
                x = Val(Right(KontoNr, 1))
                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                Wert = Wert + (x * Index)
                Index = Index + 1
                If Index > 8 Then Index = 2
            End While
            ' 137 mod 11 is 5, so the check digit is 11 - 5 = 6, which matches. Remainders 0 and 1
            ' give 11 and 10, and both map to 0.
            Wert = 11 - Wert Mod 11
            If Wert >= 10 Then Wert = 0
            If Wert = Prf Then
                ret = KtoResult.KtoValid
            End If
        Else
            ' Method 06 sees "000" plus characters 4 to 10, so the first three characters are
            ' ignored.
            ret = Check_Methode_06("000" & Mid(Neu, 4))
            If ret = KtoResult.KtoInvalid Then
                ' The fallbacks work on characters 4 to 10 only: six body digits weighted 2 to 7
                ' from the right, each weight used once.
                KontoNr = Mid(Neu, 4)

                Prf = Val(Right(KontoNr, 1))
                'Prüfziffer dranschneiden
                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                'Prüfsumme ermitteln
                Index = 2
                ' Wert must be reset here because it is reused across variants, and the
                ' three-digit "99" path never reaches this branch.
                Wert = 0
                While KontoNr.Length > 0
                    x = Val(Right(KontoNr, 1))
                    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                    Wert = Wert + (x * Index)
                    Index = Index + 1
                    If Index > 7 Then Index = 2
                End While
                ' Mod-7 variant: the check digit is 7 minus the remainder, with 7 mapped to 0.
                Wert = 7 - Wert Mod 7
                If Wert = 7 Then Wert = 0
                If Wert = Prf Then
                    ret = KtoResult.KtoValid
                End If
                If ret = KtoResult.KtoInvalid Then
                    KontoNr = Mid(Neu, 4)

                    Prf = Val(Right(KontoNr, 1))
                    'Prüfziffer dranschneiden
                    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                    'Prüfsumme ermitteln
                    Index = 2
                    Wert = 0
                    While KontoNr.Length > 0
                        x = Val(Right(KontoNr, 1))
                        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                        Wert = Wert + (x * Index)
                        Index = Index + 1
                        If Index > 7 Then Index = 2
                    End While
                    ' Mod-10 variant with the same weights: 10 minus the remainder, with 10 mapped
                    ' to 0.
                    Wert = 10 - Wert Mod 10
                    If Wert = 10 Then Wert = 0
                    If Wert = Prf Then
                        ret = KtoResult.KtoValid
                    End If
                End If
            End If
        End If

        Check_Methode_D5 = ret
    End Function

    Function Check_Methode_D6(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Tries methods 07, 03 and 00 in that order, moving on only on KtoInvalid.
        ret = Check_Methode_07(KontoNr)
        If ret = KtoResult.KtoInvalid Then
            ret = Check_Methode_03(KontoNr)
            If ret = KtoResult.KtoInvalid Then
                ret = Check_Methode_00(KontoNr)
            End If
        End If

        Check_Methode_D6 = ret
    End Function

    Function Check_Methode_D7(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid


        Dim Wert As Integer
        Dim Index As Integer
        Dim x As Integer
        Dim Prf As Integer

        KontoNr = FillKontoNr(KontoNr)

        Prf = Val(Right(KontoNr, 1))
        'Prüfziffer dranschneiden
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        'Prüfsumme ermitteln
        Index = 2
        Wert = 0

        ' Weights alternate 2, 1 from the right, and products of 10 or more go through Quersumme.
        While KontoNr.Length > 0
            x = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            x = x * Index
            If x >= 10 Then x = Quersumme(x)
            Wert = Wert + x
            If Index = 2 Then
                Index = 1
            Else
                Index = 2
            End If
        End While
        Dim y As Integer
        ' The check digit is the sum's last digit itself, not a complement. For "0000000125", 2*2
        ' + 1*1 = 5, which matches the final 5.
        y = Val(Right(CStr(Wert), 1))
        If Prf = y Then
            ret = KtoResult.KtoValid
        End If

        Check_Methode_D7 = ret
    End Function

    Function Check_Methode_D8(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid


        KontoNr = FillKontoNr(KontoNr)
        ' A nonzero first digit uses method 00. The first three characters "001" to "009" are
        ' exempt.
        If (Val(Left(KontoNr, 1)) >= 1 And Val(Left(KontoNr, 1)) <= 9) Then
            ret = Check_Methode_00(KontoNr)
        ElseIf (Val(Left(KontoNr, 3)) >= 1 And Val(Left(KontoNr, 3)) <= 9) Then
            ' Numbers with three or more leading zeros fall through both tests and stay
            ' KtoInvalid.
            ret = KtoResult.KtoNoCheck
        End If

        Check_Methode_D8 = ret
    End Function

    Function Check_Methode_D9(KontoNr As String) As KtoResult
        Dim ret As KtoResult
        ret = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        ' Tries methods 00, 10 and 18 in that order, moving on only on KtoInvalid.
        ret = Check_Methode_00(KontoNr)
        If ret = KtoResult.KtoInvalid Then
            ret = Check_Methode_10(KontoNr)
            If ret = KtoResult.KtoInvalid Then
                ret = Check_Methode_18(KontoNr)
            End If
        End If

        Check_Methode_D9 = ret

    End Function

End Class
