' Check-digit routines on a partial class: each takes an account number string and returns a
' KtoResult. Most first pass the number through FillKontoNr. Each then either weights its digits,
' takes a remainder and compares the result with one digit of the number, or hands the number to
' other Check_Methode_ routines. Many routines chain checks, so a later stage runs only when an
' earlier one did not succeed. No state is shared between routines. The digit loops eat their
' local string from the right, so routines that need the number again keep a copy of it first.
Imports System.Math

Partial Class clsKtoCheck

#Region "Prüfziffernroutine Methode 01-AA"
    ''' <summary>
    ''' With a third character of "9", the characters from position 3 are checked modulo 11 against
    ''' their last digit. Any other number goes to method 06 from position 4.
    ''' </summary>
    Public Function Check_Methode_88(KontoNr As String) As KtoResult 'Methode 6
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)

        ' Mid positions are 1-based, so this tests the third character of the filled number.
        If Mid(KontoNr, 3, 1) = "9" Then
            KontoNr = Mid(KontoNr, 3)
            Dim PZ, Teiler, qs, qsg As Integer

            PZ = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            Teiler = 2
            Do While KontoNr.Length > 0

                Dim Ziffer As Integer = Val(Right(KontoNr, 1))

                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                qsg = Ziffer * Teiler
                qs += qsg
                Teiler = Teiler + 1
                ' Weights run 2, 3, … 9 from the rightmost payload digit, then start again at 2.
                If Teiler > 9 Then Teiler = 2
            Loop
            ' Example: qs = 25 gives 25 Mod 11 = 3 and a check digit of 8. Remainder 1 would give
            ' 10 and remainder 0 would give 11. Neither fits one digit, so both map to 0.
            qsg = 11 - (qs Mod 11)
            If qs Mod 11 = 1 Or qs Mod 11 = 0 Then
                qsg = 0
            End If
            If qsg = PZ Then
                CheckOK = KtoResult.KtoValid
            End If
        Else
            ' Skips the first three characters of the filled number.
            CheckOK = Check_Methode_06(Mid(KontoNr, 4))
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Dispatches on the length after OhneNullen. Seven characters get a modulo-11 check with
    ''' reduced products, eight or nine go to method 10, and any other length yields KtoNoCheck
    ''' without checking.
    ''' </summary>
    Public Function Check_Methode_89(KontoNr As String) As KtoResult 'Methode 0A
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = OhneNullen(KontoNr)
        Select Case KontoNr.Length
            Case 7
                ' The seven-character form is refilled with FillKontoNr, then cut from position 4,
                ' before checking.
                KontoNr = Mid(FillKontoNr(KontoNr), 4)
                Dim PZ, Teiler, qs, qsg As Integer

                PZ = Val(Right(KontoNr, 1))
                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                Teiler = 2
                Do While KontoNr.Length > 0

                    Dim Ziffer As Integer = Val(Right(KontoNr, 1))


                    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                    qsg = Ziffer * Teiler
                    ' Two-digit products are replaced by their Quersumme before summing. This is
                    ' the only difference from the method 88 loop.
                    If qsg >= 10 Then
                        qsg = Quersumme(qsg)
                    End If
                    qs += qsg
                    Teiler = Teiler + 1
                    If Teiler > 9 Then Teiler = 2
                Loop
                qsg = 11 - (qs Mod 11)
                If qs Mod 11 = 1 Or qs Mod 11 = 0 Then
                    qsg = 0
                End If
                If qsg = PZ Then
                    CheckOK = KtoResult.KtoValid
                End If

            ' Method 10 gets the OhneNullen form here, not a filled number.
            Case 8, 9
                CheckOK = Check_Methode_10(KontoNr)
            Case Else
                CheckOK = KtoResult.KtoNoCheck
        End Select
        Return CheckOK
    End Function
    ''' <summary>
    ''' A third character of "9" gets one modulo-11 check. Otherwise up to six checks run in
    ''' sequence, each only when the previous one did not succeed. The first result that succeeds,
    ''' or the last one tried, is returned.
    ''' </summary>
    Public Function Check_Methode_90(KontoNr As String) As KtoResult 'Methoden 23/27
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        Dim ktoori As String
        Dim PZ, Teiler, qs, qsg As Integer

        ktoori = KontoNr
        If Mid(KontoNr, 3, 1) = "9" Then
            KontoNr = Mid(KontoNr, 3)

            PZ = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            qs = 0
            Teiler = 2
            Do While KontoNr.Length > 0

                Dim Ziffer As Integer = Val(Right(KontoNr, 1))

                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                qsg = Ziffer * Teiler
                qs += qsg
                ' Unlike method 88, the weight never wraps, so it keeps rising 2, 3, 4, … across
                ' the whole string.
                Teiler = Teiler + 1
            Loop
            qsg = 11 - (qs Mod 11)
            ' qsg = 10 occurs exactly when the remainder is 1, so this maps remainders 0 and 1 to
            ' 0, as method 88 does.
            If qs Mod 11 = 0 Or qsg = 10 Then
                qsg = 0
            End If
            If qsg = PZ Then
                CheckOK = KtoResult.KtoValid
            End If
        Else
            PZ = Val(Right(KontoNr, 1))
            KontoNr = ktoori
            CheckOK = Check_Methode_06(Mid(KontoNr, 4))

            ' Each stage runs only when the one before failed: KtoValid is 0, so If CheckOK holds
            ' for any other result. ktoori keeps the filled number because the loops consume
            ' KontoNr digit by digit.
            If CheckOK Then
                KontoNr = ktoori
                CheckOK = Check_Methode_06(Mid(KontoNr, 5))
                If CheckOK Then
                    KontoNr = Mid(ktoori, 5)
                    PZ = Val(Right(KontoNr, 1))
                    ' A modulo-7 check digit can only be 0 to 6. A last digit of 7, 8 or 9 skips
                    ' this stage, and the number stays failed for the next one.
                    If PZ < 7 Then

                        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                        qs = 0
                        Teiler = 2
                        Do While KontoNr.Length > 0
                            Dim Ziffer As Integer = Val(Right(KontoNr, 1))
                            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                            qsg = Ziffer * Teiler
                            qs += qsg
                            Teiler = Teiler + 1
                            If Teiler > 7 Then Teiler = 2
                        Loop
                        ' Example: qs = 30 gives 30 Mod 7 = 2 and a check digit of 5. Remainder 0
                        ' would give 7, so it is mapped to 0.
                        qsg = 7 - (qs Mod 7)
                        If qs Mod 7 = 0 Then
                            qsg = 0
                        End If
                        If qsg = PZ Then
                            CheckOK = KtoResult.KtoValid
                        End If
                    End If
                    If CheckOK Then
                        KontoNr = Mid(ktoori, 5)
                        PZ = Val(Right(KontoNr, 1))
                        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                        qs = 0
                        Teiler = 2
                        Do While KontoNr.Length > 0
                            Dim Ziffer As Integer = Val(Right(KontoNr, 1))
                            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                            qsg = Ziffer * Teiler
                            qs += qsg
                            Teiler = Teiler + 1
                            If Teiler > 7 Then Teiler = 2
                        Loop
                        ' Same digits and the same 2 to 7 weight cycle as the previous stage, but
                        ' the remainder is taken modulo 9.
                        qsg = 9 - (qs Mod 9)
                        If qs Mod 9 = 0 Then
                            qsg = 0
                        End If
                        If qsg = PZ Then
                            CheckOK = KtoResult.KtoValid
                        End If
                        If CheckOK Then
                            KontoNr = Mid(ktoori, 5)
                            PZ = Val(Right(KontoNr, 1))
                            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                            qs = 0
                            Teiler = 2
                            Do While KontoNr.Length > 0
                                Dim Ziffer As Integer = Val(Right(KontoNr, 1))
                                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                                qsg = Ziffer * Teiler
                                qs += qsg
                                ' Weights alternate 2, 1, 2, 1, … from the rightmost payload
                                ' digit, and the check is modulo 10.
                                If Teiler = 2 Then
                                    Teiler = 1
                                Else
                                    Teiler = 2
                                End If
                            Loop
                            qsg = 10 - (qs Mod 10)
                            If qs Mod 10 = 0 Then
                                qsg = 0
                            End If
                            If qsg = PZ Then
                                CheckOK = KtoResult.KtoValid
                            End If
                            If CheckOK Then
                                ' The last stage starts at position 4, so one more leading
                                ' character takes part. It uses the alternating 2, 1 weights with
                                ' a modulo-7 remainder.
                                KontoNr = Mid(ktoori, 4)
                                PZ = Val(Right(KontoNr, 1))
                                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                                qs = 0
                                Teiler = 2
                                Do While KontoNr.Length > 0
                                    Dim Ziffer As Integer = Val(Right(KontoNr, 1))
                                    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                                    qsg = Ziffer * Teiler
                                    qs += qsg
                                    If Teiler = 2 Then
                                        Teiler = 1
                                    Else
                                        Teiler = 2
                                    End If
                                Loop
                                qsg = 7 - (qs Mod 7)
                                If qs Mod 7 = 0 Then
                                    qsg = 0
                                End If
                                If qsg = PZ Then
                                    CheckOK = KtoResult.KtoValid
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Method 06 on the first seven characters comes first. Failures fall through up to three
    ''' modulo-11 checks, each using the seventh character as check digit but weighting different
    ''' digits.
    ''' </summary>
    Public Function Check_Methode_91(KontoNr As String) As KtoResult 'Methoden 29/45
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        Dim koono As String
        Dim PZ, Teiler, qs, qsg As Integer

        koono = KontoNr
        ' Method 06 on the first seven characters comes first; the custom stages run only when it
        ' fails. The seventh character is their check digit.
        CheckOK = Check_Methode_06(Left(KontoNr, 7))
        If CheckOK Then
            KontoNr = Left(KontoNr, 7)
            PZ = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            qs = 0
            ' Weights fall from the right: the sixth character gets 7, the fifth 6, down to the
            ' first with 2.
            Teiler = 7
            Do While KontoNr.Length > 0
                Dim Ziffer As Integer = Val(Right(KontoNr, 1))

                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                qsg = Ziffer * Teiler
                qs += qsg
                Teiler = Teiler - 1
            Loop


            qsg = 11 - (qs Mod 11)
            If qs Mod 11 = 1 Or qs Mod 11 = 0 Then
                qsg = 0
            End If
            If PZ = qsg Then
                CheckOK = KtoResult.KtoValid
            End If

            If CheckOK Then
                KontoNr = koono
                PZ = Val(Mid(KontoNr, 7, 1))
                ' The check digit is cut out and the rest is rejoined. Example: "1234567890" gives
                ' PZ = 7 and the payload "123456890". That payload is then weighted 2, 3, 4, …
                ' from the right without wrapping.
                KontoNr = Left(KontoNr, 6) & Right(KontoNr, 3)
                qs = 0
                Teiler = 2
                Do While KontoNr.Length > 0
                    Dim Ziffer As Integer = Val(Right(KontoNr, 1))
                    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                    qsg = Ziffer * Teiler
                    qs += qsg
                    Teiler = Teiler + 1
                Loop
                qsg = 11 - (qs Mod 11)
                If qs Mod 11 = 1 Or qs Mod 11 = 0 Then
                    qsg = 0
                End If
                If PZ = qsg Then
                    CheckOK = KtoResult.KtoValid
                End If
                If CheckOK Then
                    KontoNr = koono
                    KontoNr = Left(KontoNr, 7)
                    PZ = Val(Right(KontoNr, 1))
                    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                    qs = 0
                    Dim izi As Integer
                    ' Left-to-right weights for the first six characters: 9, 10 (the "A"), 5, 8,
                    ' 4, 2.
                    Dim strKontoKomb As String = "9A5842"
                    For izi = 1 To 6
                        Dim qsi As Integer

                        qsi = Val(Mid(KontoNr, izi, 1))
                        If Mid(strKontoKomb, izi, 1) = "A" Then
                            Teiler = 10
                        Else
                            Teiler = Val(Mid(strKontoKomb, izi, 1))
                        End If
                        qsg = qsi * Teiler
                        qs += qsg
                    Next

                    qsg = 11 - (qs Mod 11)
                    If qs Mod 11 = 1 Or qs Mod 11 = 0 Then
                        qsg = 0
                    End If
                    If PZ = qsg Then
                        CheckOK = KtoResult.KtoValid
                    End If
                End If
            End If

        End If


        Return CheckOK
    End Function
    ''' <summary>
    ''' Method 01 applied to the filled number from position 4.
    ''' </summary>
    Public Function Check_Methode_92(KontoNr As String) As KtoResult 'Methode 52
        KontoNr = Mid(FillKontoNr(KontoNr), 4)
        Return Check_Methode_01(KontoNr)
    End Function
    ''' <summary>
    ''' Selects a slice and runs method 06 on it, then falls back to a modulo-7 check on the same
    ''' slice. The slice is the part after four leading zeros, or else the first six characters. The
    ''' slice's last character is the check digit.
    ''' </summary>
    Public Function Check_Methode_93(KontoNr As String) As KtoResult 'Methode 67
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)

        If Left(KontoNr, 4) = "0000" Then
            CheckOK = Check_Methode_06(Mid(KontoNr, 5))
        Else

            CheckOK = Check_Methode_06(Left(KontoNr, 6))
        End If


        If CheckOK Then
            Dim PZ, Teiler, qs, qsg As Integer
            If Left(KontoNr, 4) = "0000" Then
                KontoNr = Mid(KontoNr, 5)
            Else
                KontoNr = Left(KontoNr, 6)
            End If
            PZ = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            Teiler = 2
            Do While KontoNr.Length > 0

                Dim Ziffer As Integer = Val(Right(KontoNr, 1))

                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                qsg = Ziffer * Teiler
                qs += qsg
                Teiler = Teiler + 1
                If Teiler > 7 Then
                    Teiler = 2
                End If
            Loop


            qsg = 7 - (qs Mod 7)
            ' qs Mod 7 = 0 makes qsg 7, which is mapped to 0.
            If qsg = 7 Then
                qsg = 0
            End If
            If qsg = PZ Then
                CheckOK = KtoResult.KtoValid
            End If
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Works on the string exactly as passed, without FillKontoNr. The check is modulo 10,
    ''' alternating weights 1 and 2 from the digit next to the check digit. Two-digit products are
    ''' reduced with Quersumme.
    ''' </summary>
    Public Function Check_Methode_94(KontoNr As String) As KtoResult 'Methode 69
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        Dim PZ, ew, Teiler As Integer
        Dim qs As Integer

        PZ = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        Teiler = 1
        Do While KontoNr.Length > 0
            qs = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            qs = qs * Teiler
            If qs >= 10 Then
                qs = Quersumme(qs)
            End If
            ew += qs
            If Teiler = 1 Then
                Teiler = 2
            Else
                Teiler = 1
            End If
        Loop
        ' Example: "12346" has payload "1234". Weighted from the right that is 4·1 + 3·2 + 2·1 +
        ' 1·2 = 14, so the check digit is 10 − 4 = 6 and the number is valid.
        qs = 10 - (ew Mod 10)
        If qs = 10 Then
            qs = 0
        End If
        If PZ = qs Then
            CheckOK = KtoResult.KtoValid
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Numbers whose numeric value falls in the listed ranges return KtoNoCheck. All others go,
    ''' unfilled, to method 06.
    ''' </summary>
    Public Function Check_Methode_95(KontoNr As String) As KtoResult 'Methode 70
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        Dim KtoWert As Double
        KtoWert = Val(KontoNr)
        ' And binds tighter than Or, so each And pair forms one closed range. Example: 1500000
        ' lies in 1 to 1999999.
        If KtoWert >= 1 And KtoWert <= 1999999 Or KtoWert >= 9000000 And KtoWert <= 25999999 Or _
        KtoWert >= 396000000 And KtoWert <= 499999999 Or _
        KtoWert >= 700000000 And KtoWert <= 799999999 Or _
        KtoWert >= 910000000 And KtoWert <= 989999999 Then
            CheckOK = KtoResult.KtoNoCheck
        Else
            CheckOK = Check_Methode_06(KontoNr)
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Methods 19 and then 00 are tried. If both fail, the result comes from a range test alone:
    ''' numbers inside the range are valid, and all others are invalid.
    ''' </summary>
    Public Function Check_Methode_96(KontoNr As String) As KtoResult 'Methode 71
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        Dim NKtoNr As String
        NKtoNr = KontoNr
        CheckOK = Check_Methode_19(KontoNr)
        If CheckOK Then
            KontoNr = NKtoNr
            CheckOK = Check_Methode_00(KontoNr)
            If CheckOK Then
                KontoNr = NKtoNr
                ' This compares strings, so it matches numeric order only when KontoNr has the
                ' same length as the ten-character bounds.
                If KontoNr >= "0001300000" And KontoNr <= "0099399999" Then
                    CheckOK = KtoResult.KtoValid
                Else
                    CheckOK = KtoResult.KtoInvalid
                End If
            End If
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Inputs shorter than five characters are invalid. Otherwise the first nine characters, read
    ''' as a number, must leave a remainder modulo 11 equal to the last digit.
    ''' </summary>
    Public Function Check_Methode_97(KontoNr As String) As KtoResult 'Methoden 72/73
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        Dim lng11, PZ, PZ2 As Integer
        If KontoNr.Length >= 5 Then
            KontoNr = FillKontoNr(KontoNr)
            PZ = Val(Right(KontoNr, 1))
            PZ2 = Val(Left(KontoNr, 9))
            ' Example: 123456789 / 11 truncates to 11223344, times 11 gives 123456784, so the
            ' remainder is 5. A remainder of 10 can never match a single digit.
            lng11 = Int(Int(PZ2 / 11) * 11)
            If (PZ2 - lng11) = PZ Then
                CheckOK = KtoResult.KtoValid
            End If
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Characters 3 to the second-last are weighted 3, 1, 7 cycling from the right. The check digit
    ''' is 10 minus the sum's last digit, with 10 mapped to 0.
    ''' </summary>
    Public Function Check_Methode_98(KontoNr As String) As KtoResult 'Methode 81/84
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)

        Dim KNr1, qs, qs2, Teiler, PZ As Integer
        Dim Quer As String
        Dim nKtoNr As String
        nKtoNr = KontoNr
        KontoNr = Mid(KontoNr, 3)
        PZ = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        ' The weight cycle is 3 → 1 → 7 → 3, starting at the digit next to the check digit.
        Teiler = 3
        Do While KontoNr.Length > 0

            qs = Val(Right(KontoNr, 1))

            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            qs2 = qs * Teiler
            KNr1 = KNr1 + qs2
            If Teiler = 3 Then
                Teiler = 1
            ElseIf Teiler = 1 Then
                Teiler = 7
            Else
                Teiler = 3
            End If
        Loop


        ' The sum is turned into text to take its last digit. Example: 47 gives 10 − 7 = 3.
        Quer = KNr1
        qs = 10 - Val(Right(Quer, 1))
        If qs = 10 Then
            qs = 0
        End If
        If qs = PZ Then
            CheckOK = KtoResult.KtoValid
        End If


        ' Check_Methode_32 on the whole filled number runs only when this check fails.
        If CheckOK Then
            KontoNr = nKtoNr

            CheckOK = Check_Methode_32(KontoNr)
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Filled numbers from 0396000000 to 0499999999 are valid without any check digit. Everything
    ''' else goes to method 06 on the whole filled number.
    ''' </summary>
    Public Function Check_Methode_99(KontoNr As String) As KtoResult 'Methode 85
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        If KontoNr >= "0396000000" And KontoNr <= "0499999999" Then
            CheckOK = KtoResult.KtoValid
        Else
            CheckOK = Check_Methode_06(KontoNr)
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Numbers whose first seven characters are all "0" are valid without a check. Otherwise the
    ''' first nine characters are weighted by position and checked modulo 11 against the last digit.
    ''' </summary>
    Public Function Check_Methode_A0(KontoNr As String) As KtoResult 'Methode 88
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        If Left(KontoNr, 7) = "0000000" Then
            CheckOK = KtoResult.KtoValid
        Else
            Dim PZ, qs, qsg, Teiler, qs1, qs2 As Integer
            ' Position-indexed weights: the first four characters weigh 0, then 10, 5, 8, 4, 2 for
            ' characters 5 to 9. Because the weights are indexed by position, the order of the
            ' backward loop does not change the sum.
            Dim strKontoKomb As String = "0000A5842"
            Dim izi As Integer
            PZ = Val(Right(KontoNr, 1))

            KontoNr = Left(KontoNr, Len(KontoNr) - 1)

            For izi = 9 To 1 Step -1


                If Mid(strKontoKomb, izi, 1) = "A" Then
                    Teiler = 10
                Else
                    Teiler = Val(Mid(strKontoKomb, izi, 1))
                End If

                qsg = Val(Mid(KontoNr, izi, 1)) * Teiler

                qs = qs + qsg
            Next
            ' Remainders 0 and 1 give check digit 0, and any other remainder r gives 11 − r.
            qs1 = qs Mod 11
            If qs1 = 0 Or qs1 = 1 Then
                qs2 = 0
            Else
                qs2 = 11 - qs1
            End If
            If PZ = qs2 Then
                CheckOK = KtoResult.KtoValid
            End If
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' After OhneNullen, a length below eight or exactly nine is invalid. Lengths of eight or ten
    ''' and more go to method 00 from position 3 of the filled number.
    ''' </summary>
    Public Function Check_Methode_A1(KontoNr As String) As KtoResult 'Methode 89
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid

        KontoNr = OhneNullen(KontoNr)
        If KontoNr.Length < 8 Or KontoNr.Length = 9 Then
            CheckOK = KtoResult.KtoInvalid
        Else
            KontoNr = FillKontoNr(KontoNr)
            CheckOK = Check_Methode_00(Mid(KontoNr, 3))
        End If

        Return CheckOK
    End Function
    ''' <summary>
    ''' The fallback triggers only on an exact KtoInvalid, so a KtoNoCheck from method 00 is
    ''' returned unchanged.
    ''' </summary>
    Public Function Check_Methode_A2(KontoNr As String) As KtoResult 'Methode 90
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        CheckOK = Check_Methode_00(KontoNr)
        If CheckOK = KtoResult.KtoInvalid Then CheckOK = Check_Methode_04(KontoNr)
        Return CheckOK
    End Function
    ''' <summary>
    ''' Same pattern as method A2, but the fallback is method 10.
    ''' </summary>
    Public Function Check_Methode_A3(KontoNr As String) As KtoResult 'Methode 91
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        CheckOK = Check_Methode_00(KontoNr)
        If CheckOK = KtoResult.KtoInvalid Then CheckOK = Check_Methode_10(KontoNr)
        Return CheckOK
    End Function
    ''' <summary>
    ''' If characters 3 and 4 are not "99", method 06 runs from position 4, and a modulo-7 check
    ''' follows when it is invalid. With "99", method 06 runs from position 5 instead. Any invalid
    ''' result still left is finally handed to method 93.
    ''' </summary>
    Public Function Check_Methode_A4(KontoNr As String) As KtoResult 'Methode 92
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        Dim koono As String
        Dim PZ, qs, qs2, Teiler, KNr1 As Integer
        koono = KontoNr
        If Mid(KontoNr, 3, 2) <> "99" Then
            CheckOK = Check_Methode_06(Mid(KontoNr, 4))
            If CheckOK = KtoResult.KtoInvalid Then
                KontoNr = Mid(koono, 4)
                PZ = Val(Right(KontoNr, 1))
                KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                Teiler = 2
                ' The weights rise 2, 3, 4, … from the right without wrapping. A remainder of 0
                ' maps to 0.
                Do While KontoNr.Length > 0
                    qs = Val(Right(KontoNr, 1))

                    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
                    qs2 = qs * Teiler
                    KNr1 = KNr1 + qs2
                    Teiler = Teiler + 1
                Loop

                qs = 7 - (KNr1 Mod 7)
                If qs = 7 Then
                    qs = 0
                End If
                If qs = PZ Then
                    CheckOK = KtoResult.KtoValid
                End If
            End If
        Else
            CheckOK = Check_Methode_06(Mid(KontoNr, 5))
        End If

        ' Method 93 receives the whole filled number saved before the loop consumed KontoNr.
        If CheckOK = KtoResult.KtoInvalid Then
            KontoNr = koono
            CheckOK = Check_Methode_93(KontoNr)
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' When method 00 is invalid, method 10 runs only if the first character is not "9". Otherwise
    ''' the invalid result stands.
    ''' </summary>
    Public Function Check_Methode_A5(KontoNr As String) As KtoResult 'Methode 93
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        CheckOK = Check_Methode_00(KontoNr)
        If CheckOK = KtoResult.KtoInvalid Then
            If Left(KontoNr, 1) <> "9" Then
                CheckOK = Check_Methode_10(KontoNr)
            End If
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' The second character alone picks method 00 ("8") or method 01 (anything else).
    ''' </summary>
    Public Function Check_Methode_A6(KontoNr As String) As KtoResult 'Methode 94
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        If Mid(KontoNr, 2, 1) = "8" Then
            CheckOK = Check_Methode_00(KontoNr)
        Else
            CheckOK = Check_Methode_01(KontoNr)
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Method 03 is a fallback only for an exact KtoInvalid from method 00.
    ''' </summary>
    Public Function Check_Methode_A7(KontoNr As String) As KtoResult 'Methode 95
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        CheckOK = Check_Methode_00(KontoNr)
        If CheckOK = KtoResult.KtoInvalid Then CheckOK = Check_Methode_03(KontoNr)
        Return CheckOK
    End Function
    ''' <summary>
    ''' Method 51 receives the full filled number, while both other methods start at position 4.
    ''' </summary>
    Public Function Check_Methode_A8(KontoNr As String) As KtoResult 'Methode 96
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)


        ' A third character of "9" hands the whole filled number to method 51. Otherwise 06 runs
        ' from position 4, and 00 from there only when 06 fails.
        If Mid(KontoNr, 3, 1) = "9" Then
            CheckOK = Check_Methode_51(KontoNr)
        Else
            CheckOK = Check_Methode_06(Mid(KontoNr, 4))
            If CheckOK Then CheckOK = Check_Methode_00(Mid(KontoNr, 4))
        End If
        Return CheckOK
    End Function
    ''' <summary>
    ''' Unlike methods A2, A3 and A7, the fallback here follows any result other than KtoValid,
    ''' including KtoNoCheck.
    ''' </summary>
    Public Function Check_Methode_A9(KontoNr As String) As KtoResult 'Methode 97
        Dim CheckOK As KtoResult = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        CheckOK = Check_Methode_01(KontoNr)
        ' Method 06 runs only when method 01 fails.
        If CheckOK Then CheckOK = Check_Methode_06(KontoNr)
        Return CheckOK
    End Function
#End Region
End Class
