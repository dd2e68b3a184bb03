' Account check methods 73 to 87 of clsKtoCheck each take an account number string and return a
' KtoResult. Most of them start from KtoInvalid and change it only when a test decides otherwise.
' Most first pass the number through FillKontoNr and then address digits by fixed positions, so a
' test on digit 3 or digits 3–4 picks a path. That path either delegates to another check method
' of the class (00, 02, 04, 06, 10, 32, 33, 51) or computes a weighted sum, with weights
' alternating 2,1 or rising from 2, and derives a check digit by modulus 7, 10 or 11 to compare
' with the last digit. Chained tests run in a fixed order, and a later test runs only while the
' result is not KtoValid, so a delegated method's non-valid result can stay as the final one when
' a later own test does not match. Method 76 also writes the class field _NewKontoNr when its
' second variant accepts a number.
Option Strict Off
Option Explicit On

Partial Friend Class clsKtoCheck

    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 73
    '---------------------------------------------------------------------------------------

    Function Check_Methode_73(ByVal KontoNr As String) As KtoResult
        ' Method 73: a third digit of 9 hands the padded number to method 51. Otherwise method 00
        ' is tried on digits 4–10, then on digits 5–10, and last a modulus 7 test over digits 5–10
        ' runs. Only a KtoValid result stops the chain early.
        Dim Stelle As Integer, CheckSum As Integer
        Dim Multiply As Integer, Wichtung As Integer, ZiffrenSumme As Integer, Ziffer As Integer
        Check_Methode_73 = KtoResult.KtoInvalid
        ' The length limit is checked on the raw input, before FillKontoNr, so an input longer
        ' than 10 characters stays KtoInvalid without any test.
        If KontoNr.Length > 10 Then Exit Function
        KontoNr = FillKontoNr(KontoNr)
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 1) = "9" Then
            Check_Methode_73 = Check_Methode_51(KontoNr)
            Exit Function
        End If
        Check_Methode_73 = Check_Methode_00(Microsoft.VisualBasic.Mid(KontoNr, 4))
        If Check_Methode_73 = KtoResult.KtoValid Then Exit Function
        ' Any non-valid result of the first call, including KtoNoCheck, is overwritten here.
        Check_Methode_73 = Check_Methode_00(Microsoft.VisualBasic.Mid(KontoNr, 5))
        If Check_Methode_73 = KtoResult.KtoValid Then Exit Function
        ' Digits 5–10 remain. The last one becomes the expected check digit, and digits 5–9 are
        ' the weighted part.
        KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 5)
        Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
        ' Weights start at 2 on digit 9 and alternate 2,1 towards digit 5. A product of 10 or more
        ' is replaced by its Quersumme before it is added.
        Wichtung = 2
        Do While KontoNr.Length > 0
            ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            Multiply = ZiffrenSumme * Wichtung
            If Multiply >= 10 Then Multiply = Quersumme(Multiply)
            CheckSum = CheckSum + Multiply
            If Wichtung = 2 Then Wichtung = 1 Else Wichtung = 2
        Loop
        ' Example: digits 5–10 "000122" give 2·2 + 1·1 = 5, then 5 Mod 7 = 5 and 7 − 5 = 2, which
        ' equals the last digit. A sum divisible by 7 yields 7, which is mapped to 0 next, so the
        ' check digit lies in 0–6 and a last digit of 7–9 never matches.
        Ziffer = 7 - (CheckSum Mod 7)
        If Ziffer = 7 Then Ziffer = 0
        ' On a mismatch the result keeps the value method 00 returned for digits 5–10.
        If Stelle = Ziffer Then Check_Methode_73 = KtoResult.KtoValid
    End Function

    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 74
    '---------------------------------------------------------------------------------------
    Function Check_Methode_74(ByVal KontoNr As String) As KtoResult
        ' Method 74 runs a modulus 10 test over all padded digits with alternating weights 2,1. It
        ' adds a second rule for numbers with six significant digits, and method 04 on the padded
        ' number decides when neither matches.
        Dim Stelle As Integer, CheckSum As Integer, Wichtung As Integer, Multiply As Integer, ZiffrenSumme As Integer, Ziffer As Integer
        Dim KtoNrOhn0 As String, i As Integer, CheckZiffer As Integer
        Check_Methode_74 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        ' KtoNrOhn0 keeps the padded number, because KontoNr is consumed digit by digit below and
        ' both OhneNullen and method 04 need the full value.
        KtoNrOhn0 = KontoNr
        Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
        Wichtung = 2
        Do While KontoNr.Length > 0
            ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            Multiply = ZiffrenSumme * Wichtung
            If Multiply >= 10 Then Multiply = Quersumme(Multiply)
            CheckSum = CheckSum + Multiply
            If Wichtung = 2 Then Wichtung = 1 Else Wichtung = 2
        Loop
        ' Example: CheckSum 23 gives 23 Mod 10 = 3 and check digit 7. A CheckSum of 30 gives 10,
        ' which is mapped to 0.
        CheckZiffer = 10 - (CheckSum Mod 10)
        If CheckZiffer = 10 Then CheckZiffer = 0
        If CheckZiffer <> Stelle Then
            KontoNr = modBasic.OhneNullen(KtoNrOhn0)
            ' testen auf ungenau eingetragene Kontonummer z.B. 70 8000 = 7.000.001 - 70.008.000
            If KontoNr.Length = 6 Then
                ' The sum is measured up to the next value in 5, 15, …, 55 instead. CheckSum 23
                ' stops at i = 25 and gives check digit 2, and CheckSum 5 gives 0. A CheckSum
                ' above 55 leaves the modulus 10 digit in place, so the comparison below still
                ' fails.
                i = 5
                Do While i <= 55
                    If CheckSum <= i Then
                        CheckZiffer = i - CheckSum
                        Exit Do
                    End If
                    i = i + 10
                Loop
            End If
        End If
        If CheckZiffer = Stelle Then
            Check_Methode_74 = KtoResult.KtoValid
        Else
            ' Method 04 receives the padded number, and its result is returned as is, replacing
            ' KtoInvalid.
            Check_Methode_74 = Check_Methode_04(KtoNrOhn0)
        End If
    End Function

    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 75
    '---------------------------------------------------------------------------------------
    Function Check_Methode_75(ByVal KontoNr As String) As KtoResult
        ' Method 75 uses OhneNullen instead of FillKontoNr and works on a six-digit block chosen
        ' by the count of significant digits. Counts other than 6, 7 or 9 stay KtoInvalid.
        Dim Stelle As Integer, CheckSum As Integer, Wichtung As Integer, Multiply As Integer, ZiffrenSumme As Integer, Ziffer As Integer
        Dim KtoNrOhn0 As String, CheckZiffer As Integer
        Check_Methode_75 = KtoResult.KtoInvalid
        KtoNrOhn0 = OhneNullen(KontoNr)
        If KtoNrOhn0.Length <> 6 And KtoNrOhn0.Length <> 7 And KtoNrOhn0.Length <> 9 Then Exit Function
        ' For 6 or 7 digits the last six are used. For 9 digits the block is digits 2–7 when the
        ' first digit is 9, else digits 1–6. Example: "912340600" gives the block "123406".
        If KtoNrOhn0.Length = 6 Or KtoNrOhn0.Length = 7 Then
            KtoNrOhn0 = Microsoft.VisualBasic.Right(KtoNrOhn0, 6)
        Else
            If Microsoft.VisualBasic.Left(KtoNrOhn0, 1) = "9" Then
                KtoNrOhn0 = Microsoft.VisualBasic.Mid(KtoNrOhn0, 2, 6)
            Else
                KtoNrOhn0 = Microsoft.VisualBasic.Left(KtoNrOhn0, 6)
            End If
        End If
        ' The sixth digit of the block is the check digit. The five before it are read from the
        ' left with weights 2,1,2,1,2, so the reading direction does not change the weights.
        Stelle = Val(Microsoft.VisualBasic.Right(KtoNrOhn0, 1))
        KtoNrOhn0 = Microsoft.VisualBasic.Left(KtoNrOhn0, Len(KtoNrOhn0) - 1)
        Wichtung = 2
        Do While KtoNrOhn0.Length > 0
            ZiffrenSumme = Val(Microsoft.VisualBasic.Left(KtoNrOhn0, 1))
            KtoNrOhn0 = Microsoft.VisualBasic.Mid(KtoNrOhn0, 2)
            Multiply = ZiffrenSumme * Wichtung
            If Multiply >= 10 Then Multiply = Quersumme(Multiply)
            CheckSum = CheckSum + Multiply
            If Wichtung = 2 Then Wichtung = 1 Else Wichtung = 2
        Loop
        ' Example: block "123406" gives 1·2 + 2·1 + 3·2 + 4·1 + 0·2 = 14, then 14 Mod 10 = 4 and
        ' 10 − 4 = 6, matching the sixth digit.
        CheckZiffer = 10 - (CheckSum Mod 10)
        If CheckZiffer = 10 Then CheckZiffer = 0
        If Stelle = CheckZiffer Then
            Check_Methode_75 = KtoResult.KtoValid
        End If
    End Function

    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 76
    '---------------------------------------------------------------------------------------
    Function Check_Methode_76(ByVal KontoNr As String) As KtoResult
        ' Method 76 runs a modulus 11 test over digits 2–8 of the padded number. For numbers
        ' starting with "00" it then repeats the test shifted to digits 4–10, and success there
        ' also sets _NewKontoNr.
        Dim Stelle As Integer, CheckSum As Integer, Wichtung As Integer, Multiply As Integer, ZiffrenSumme As Integer, Ziffer As Integer
        Dim KtoNrOhn0 As String, CheckZiffer As Integer
        Check_Methode_76 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        ' InStr returns 0 when the first digit is not one of 0, 4, 6, 7, 8 or 9, so any other
        ' first digit stays KtoInvalid.
        If InStr("046789", Microsoft.VisualBasic.Left(KontoNr, 1)) = 0 Then Exit Function
        KtoNrOhn0 = KontoNr
        ' Digits 2–8 are used: digit 8 is the check digit, and digits 7 down to 2 get weights 2 to
        ' 7.
        KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 2, 7)
        Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
        Wichtung = 2
        Do While KontoNr.Length > 0
            ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            Multiply = ZiffrenSumme * Wichtung
            CheckSum = CheckSum + Multiply
            Wichtung = Wichtung + 1
        Loop
        ' The remainder itself is the check digit, so a remainder of 10 can never match. Example:
        ' digits 2–8 "0000012" sum to 1·2 = 2, and 2 Mod 11 = 2 equals digit 8.
        CheckZiffer = CheckSum Mod 11
        If CheckZiffer = Stelle Then
            Check_Methode_76 = KtoResult.KtoValid
        Else
            KontoNr = KtoNrOhn0
            ' The retry takes digits 4–10. Digit 10 is checked and digits 9 down to 4 are weighted
            ' 2 to 7. CheckSum is reset because it still holds the first sum.
            If Microsoft.VisualBasic.Left(KontoNr, 2) = "00" Then
                KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 4)
                Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                CheckSum = 0
                Wichtung = 2
                Do While KontoNr.Length > 0
                    ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                    KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                    Multiply = ZiffrenSumme * Wichtung
                    CheckSum = CheckSum + Multiply
                    Wichtung = Wichtung + 1
                Loop
                CheckZiffer = CheckSum Mod 11
                ' A remainder of 10 in the retry gives KtoNoCheck, and a plain mismatch keeps
                ' KtoInvalid.
                If CheckZiffer = 10 Then
                    Check_Methode_76 = KtoResult.KtoNoCheck
                ElseIf CheckZiffer = Stelle Then
                    Check_Methode_76 = KtoResult.KtoValid
                    ' The number is shifted two places left, so "0012345678" becomes "1234567800".
                    _NewKontoNr = Microsoft.VisualBasic.Mid(KtoNrOhn0, 3) & "00"
                End If
            ElseIf CheckZiffer = 10 Then
                Check_Methode_76 = KtoResult.KtoNoCheck
            End If
        End If
    End Function

    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 77
    '---------------------------------------------------------------------------------------
    Function Check_Methode_77(ByVal KontoNr As String) As KtoResult
        ' Method 77 has no separate check digit: digits 6–10 must give a weighted sum divisible by
        ' 11. It first uses weights 1 to 5 from the right, then the fixed weights 5,4,3,4,5.
        Dim Produkt As Integer, i, Wichtung As Integer, ProdukSum As Integer, Vorsatz As String, PrfZiffer As Integer, KtoNrOhn0 As String
        Check_Methode_77 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        KtoNrOhn0 = KontoNr
        KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 6)
        i = 1
        ' Example: digits 6–10 "00019" give 9·1 + 1·2 = 11, and 11 Mod 11 = 0 makes the number
        ' valid.
        Do While KontoNr.Length > 0
            PrfZiffer = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            Produkt = PrfZiffer * i
            ProdukSum = ProdukSum + Produkt
            i = i + 1
        Loop
        If ProdukSum Mod 11 = 0 Then Check_Methode_77 = KtoResult.KtoValid
        If Check_Methode_77 <> KtoResult.KtoValid Then
            ' Vorsatzziffer 54345
            ProdukSum = 0
            Vorsatz = "54345"
            KontoNr = Microsoft.VisualBasic.Mid(KtoNrOhn0, 6)
            ' Digit i of the five is paired with digit i of Vorsatz, so digits 6 to 10 get weights
            ' 5, 4, 3, 4 and 5. The backward loop order does not change the sum.
            For i = 5 To 1 Step -1
                PrfZiffer = Val(Microsoft.VisualBasic.Mid(KontoNr, i, 1))
                Wichtung = Val(Microsoft.VisualBasic.Mid(Vorsatz, i, 1))
                Produkt = PrfZiffer * Wichtung
                ProdukSum = ProdukSum + Produkt
            Next i
            If ProdukSum Mod 11 = 0 Then Check_Methode_77 = KtoResult.KtoValid
        End If
    End Function

    '---------------------------------------------------------------------------------------
    ' KontoPrüfmethode 78
    '---------------------------------------------------------------------------------------

    Function Check_Methode_78(ByVal KontoNr As String) As KtoResult
        ' Method 78 strips leading zeros without padding. Exactly eight significant digits give
        ' KtoNoCheck, and any other length is decided by method 00 on the stripped number.
        KontoNr = OhneNullen(KontoNr)
        If KontoNr.Length = 8 Then
            Check_Methode_78 = KtoResult.KtoNoCheck
        Else
            Check_Methode_78 = Check_Methode_00(KontoNr)
        End If
    End Function

    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 79
    '---------------------------------------------------------------------------------------
    Function Check_Methode_79(ByVal KontoNr As String) As KtoResult
        ' Method 79 does not pad: only inputs of exactly 10 characters are tested, and a first
        ' character outside 1–9 leaves KtoInvalid.
        Check_Methode_79 = KtoResult.KtoInvalid
        If KontoNr.Length <> 10 Then Exit Function
        Select Case Microsoft.VisualBasic.Left(KontoNr, 1)
            ' For a first digit of 1, 2 or 9 the tenth digit is dropped and method 00 checks the
            ' first nine. For a first digit of 3–8 method 00 checks all ten.
            Case "1", "2", "9"
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, 9)
                Check_Methode_79 = Check_Methode_00(KontoNr)
            Case "3", "4", "5", "6", "7", "8"
                Check_Methode_79 = Check_Methode_00(KontoNr)
        End Select
    End Function
    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 80 - Anderungsprotokol XIX
    '---------------------------------------------------------------------------------------
    Function Check_Methode_80(ByVal KontoNr As String) As KtoResult
        ' Method 80 follows method 73 with three differences. It has no length limit and tries
        ' method 00 only on digits 5–10. It also stops on any result other than KtoInvalid, so
        ' KtoNoCheck from method 00 is returned unchanged.
        Dim Stelle As Integer, CheckSum As Integer, Wichtung As Integer, Multiply As Integer, ZiffrenSumme As Integer, Ziffer As Integer
        Check_Methode_80 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 1) = "9" Then
            Check_Methode_80 = Check_Methode_51(KontoNr)
            Exit Function
        End If
        Check_Methode_80 = Check_Methode_00(Microsoft.VisualBasic.Mid(KontoNr, 5))
        If Check_Methode_80 <> KtoResult.KtoInvalid Then Exit Function
        ' The modulus 7 fallback matches method 73's: weights alternate 2,1 from digit 9, products
        ' of 10 or more go through Quersumme, and a sum divisible by 7 gives check digit 0.
        KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 5)
        Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
        Wichtung = 2
        Do While KontoNr.Length > 0
            ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            Multiply = ZiffrenSumme * Wichtung
            If Multiply >= 10 Then Multiply = Quersumme(Multiply)
            CheckSum = CheckSum + Multiply
            If Wichtung = 2 Then Wichtung = 1 Else Wichtung = 2
        Loop
        Ziffer = 7 - (CheckSum Mod 7)
        If Ziffer = 7 Then Ziffer = 0
        If Stelle = Ziffer Then Check_Methode_80 = KtoResult.KtoValid
    End Function


    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 81 - Anderungsprotokoll XXIII
    '---------------------------------------------------------------------------------------
    Function Check_Methode_81(ByVal KontoNr As String) As KtoResult
        ' Method 81: a third digit of 9 selects method 51, and any other digit selects method 32
        ' on the padded number.
        Check_Methode_81 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 1) = "9" Then
            Check_Methode_81 = Check_Methode_51(KontoNr)
            Exit Function
        End If
        Check_Methode_81 = Check_Methode_32(KontoNr)
    End Function


    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 82 - Anderungsprotokoll XXIII
    '---------------------------------------------------------------------------------------
    Function Check_Methode_82(ByVal KontoNr As String) As KtoResult
        ' Method 82: digits 3–4 equal to "99" select method 10, otherwise method 33 runs. Both
        ' receive the padded number.
        Check_Methode_82 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 2) = "99" Then
            Check_Methode_82 = Check_Methode_10(KontoNr)
        Else
            Check_Methode_82 = Check_Methode_33(KontoNr)
        End If
    End Function


    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 83 - Anderungsprotokoll XXIII
    '---------------------------------------------------------------------------------------

    Function Check_Methode_83(ByVal KontoNr As String) As KtoResult
        ' Method 83: numbers with "99" in digits 3–4 get a modulus 11 test over digits 3–10. All
        ' others run method 32, method 33 and a modulus 7 test on digits 5–10.
        Dim SAVKtoNr As String
        Dim Stelle As Integer, ZiffrenSumme As Integer, Wichtungs As Integer, Multiply As Integer, CheckZiffer As Integer, CheckSum As Integer
        Check_Methode_83 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        ' SAVKtoNr keeps the padded number because the loops consume KontoNr and each fallback
        ' starts again from the full value.
        SAVKtoNr = KontoNr
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 2) = "99" Then
            ' Digit 10 is the check digit, and digits 9 down to 3 get weights 2 to 8.
            KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 3)
            Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            CheckSum = 0
            Wichtungs = 2
            Do While KontoNr.Length > 0
                ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                Multiply = ZiffrenSumme * Wichtungs
                CheckSum = CheckSum + Multiply
                Wichtungs = Wichtungs + 1
            Loop
            ' Remainders 0 and 1 both give check digit 0. Example: "0099000008" gives 9·7 + 9·8 =
            ' 135, then 135 Mod 11 = 3 and 11 − 3 = 8, equal to digit 10.
            CheckZiffer = 11 - (CheckSum Mod 11)
            If CheckSum Mod 11 = 0 Or CheckZiffer = 10 Then CheckZiffer = 0
            If CheckZiffer = Stelle Then Check_Methode_83 = KtoResult.KtoValid
        Else
            Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = SAVKtoNr
            ' Methods 32 and 33 run in order, each only while the result is not KtoValid. A
            ' modulus 7 test on digits 5 to 10 comes last.
            Check_Methode_83 = Check_Methode_32(KontoNr)
            If Check_Methode_83 <> KtoResult.KtoValid Then
                KontoNr = SAVKtoNr
                Check_Methode_83 = Check_Methode_33(KontoNr)
                If Check_Methode_83 <> KtoResult.KtoValid Then
                    KontoNr = Microsoft.VisualBasic.Mid(SAVKtoNr, 5)
                    Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                    ' A check digit of 7 or more cannot come out of modulus 7, so such numbers are
                    ' rejected without summing.
                    If Stelle < 7 Then
                        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                        CheckSum = 0
                        ' Digits 9 down to 5 get weights 2 to 6, and a sum divisible by 7 gives
                        ' check digit 0. Example: digits 5–10 "000015" give 1·2 = 2, and 7 − 2 =
                        ' 5.
                        Wichtungs = 2
                        Do While KontoNr.Length > 0
                            ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                            Multiply = ZiffrenSumme * Wichtungs
                            CheckSum = CheckSum + Multiply
                            Wichtungs = Wichtungs + 1
                            If Wichtungs > 7 Then Wichtungs = 2
                        Loop
                        CheckZiffer = 7 - (CheckSum Mod 7)
                        If CheckSum Mod 7 = 0 Then CheckZiffer = 0
                        If CheckZiffer = Stelle Then Check_Methode_83 = KtoResult.KtoValid
                    Else
                        ' This replaces whatever method 33 returned, including KtoNoCheck, with
                        ' KtoInvalid. A mismatch in the sum above instead keeps method 33's
                        ' result.
                        Check_Methode_83 = KtoResult.KtoInvalid
                    End If
                End If
            End If
        End If
    End Function


    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 84 - Änderungsprotokoll XXIV
    '---------------------------------------------------------------------------------------
    Function Check_Methode_84(ByVal KontoNr As String) As KtoResult
        ' Method 84: a third digit of 9 selects method 51. Otherwise three tests run on digits
        ' 5–10 until one gives KtoValid: method 06, a modulus 7 sum and a modulus 10 sum.
        Dim SAVKtoNr As String
        Dim Stelle As Integer, CheckSum As Integer, Wichtung As Integer, Multiply As Integer, ZiffrenSumme As Integer, CheckZiffer As Integer
        Check_Methode_84 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        SAVKtoNr = KontoNr
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 1) = "9" Then
            Check_Methode_84 = Check_Methode_51(KontoNr)
            Exit Function
        End If
        Check_Methode_84 = Check_Methode_06(Microsoft.VisualBasic.Mid(KontoNr, 5))
        If Check_Methode_84 <> KtoResult.KtoValid Then
            ' Digit 10 is the check digit, and digits 9 down to 5 get rising weights 2 to 6.
            ' Example: digits 5–10 "000120" give 2·2 + 1·3 = 7, then 7 Mod 7 = 0 and the resulting
            ' 7 is mapped to 0.
            KontoNr = Microsoft.VisualBasic.Mid(SAVKtoNr, 5)
            Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            Wichtung = 2
            Do While KontoNr.Length > 0
                ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                Multiply = ZiffrenSumme * Wichtung
                CheckSum = CheckSum + Multiply
                Wichtung = Wichtung + 1
            Loop
            CheckZiffer = 7 - (CheckSum Mod 7)
            If CheckZiffer = 7 Then CheckZiffer = 0
            If Stelle = CheckZiffer Then Check_Methode_84 = KtoResult.KtoValid
        End If
        ' This block runs only when neither method 06 nor the modulus 7 test gave KtoValid. It
        ' restarts from SAVKtoNr because KontoNr is empty after the first loop.
        If Check_Methode_84 <> KtoResult.KtoValid Then
            KontoNr = Microsoft.VisualBasic.Mid(SAVKtoNr, 5)
            Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            Wichtung = 2
            ' CheckSum must be cleared because it still holds the modulus 7 sum.
            CheckSum = 0
            ' Unlike methods 73 and 74, products are added without Quersumme. Example: digits 5–10
            ' "000125" give 2·2 + 1·1 = 5, and 10 − 5 = 5.
            Do While KontoNr.Length > 0
                ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                Multiply = ZiffrenSumme * Wichtung
                CheckSum = CheckSum + Multiply
                If Wichtung = 2 Then Wichtung = 1 Else Wichtung = 2
            Loop
            CheckZiffer = 10 - (CheckSum Mod 10)
            If CheckZiffer = 10 Then CheckZiffer = 0
            ' When no test matches, the result is the one method 06 returned.
            If Stelle = CheckZiffer Then Check_Methode_84 = KtoResult.KtoValid
        End If
    End Function


    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 85 - Anderungsprotokoll XXIV
    '---------------------------------------------------------------------------------------
    Function Check_Methode_85(ByVal KontoNr As String) As KtoResult
        ' Method 85: "99" in digits 3–4 sends digits 3–10 to method 02, and nothing else runs.
        ' Otherwise it tries, in order, method 06 on digits 4–10, method 33 on the padded number
        ' and a modulus 7 test on digits 5–10.
        Dim SAVKtoNr As String
        Dim Stelle As Integer, CheckSum As Integer, Wichtung As Integer, Multiply As Integer, ZiffrenSumme As Integer, CheckZiffer As Integer
        Check_Methode_85 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        SAVKtoNr = KontoNr
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 2) = "99" Then
            Check_Methode_85 = Check_Methode_02(Microsoft.VisualBasic.Mid(KontoNr, 3))
            Exit Function
        End If
        Check_Methode_85 = Check_Methode_06(Microsoft.VisualBasic.Mid(KontoNr, 4))
        ' Method 33 runs only when method 06 did not give KtoValid, and its result replaces method
        ' 06's.
        If Check_Methode_85 <> KtoResult.KtoValid Then Check_Methode_85 = Check_Methode_33(KontoNr)
        If Check_Methode_85 <> KtoResult.KtoValid Then
            KontoNr = SAVKtoNr
            KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 5)
            Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            ' A last digit of 7 or more cannot result from modulus 7, so it is rejected directly,
            ' overwriting method 33's result.
            If Stelle >= 7 Then
                Check_Methode_85 = KtoResult.KtoInvalid
            Else
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                ' Digits 9 down to 5 get weights 2 to 6. CheckSum starts at 0 from its declaration
                ' because no earlier sum ran in this method.
                Wichtung = 2
                Do While KontoNr.Length > 0
                    ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                    KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                    Multiply = ZiffrenSumme * Wichtung
                    CheckSum = CheckSum + Multiply
                    Wichtung = Wichtung + 1
                Loop
                CheckZiffer = 7 - (CheckSum Mod 7)
                If CheckZiffer = 7 Then CheckZiffer = 0
                If Stelle = CheckZiffer Then Check_Methode_85 = KtoResult.KtoValid
            End If
        End If
    End Function

    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 86 - Änderungsprotokoll XXVII
    '---------------------------------------------------------------------------------------
    Function Check_Methode_86(ByVal KontoNr As String) As KtoResult
        Check_Methode_86 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        ' A third digit of 9 selects method 51. Otherwise method 00 on digits 4 to 10 runs, with
        ' method 32 on the full number only if that result is not KtoValid.
        If Microsoft.VisualBasic.Mid(KontoNr, 3, 1) = "9" Then
            Check_Methode_86 = Check_Methode_51(KontoNr)
        Else
            Check_Methode_86 = Check_Methode_00(Microsoft.VisualBasic.Mid(KontoNr, 4))
            ' When method 32 runs, its result is returned whatever it is.
            If Check_Methode_86 <> KtoResult.KtoValid Then Check_Methode_86 = Check_Methode_32(KontoNr)
        End If
    End Function


    '---------------------------------------------------------------------------------------
    ' Kontoprüfmethode 87
    ' Anderungsprotokoll XXVII
    '---------------------------------------------------------------------------------------
    Function Check_Methode_87(ByVal KontoNr As String) As KtoResult
        ' Method 87: a third digit of 9 selects method 51. Otherwise a table-based test on digits
        ' 4–10 runs, and the fallbacks below follow only when it fails. GewichtA(1) to
        ' GewichtA(10) hold the digits, and index 0 is not used.
        Dim GewichtA() As Integer = New Integer(10) {}
        Dim GewichtB() As Integer = New Integer(4) {}
        Dim GewichtM2() As Integer = New Integer(4) {}
        Dim SAVKtoNr As String
        Dim Wichtung As Integer, Stelle As Integer, ZiffrenSumme As Integer, Multiply As Integer, CheckSum As Integer, CheckZiffer As Integer
        Check_Methode_87 = KtoResult.KtoInvalid
        KontoNr = FillKontoNr(KontoNr)
        SAVKtoNr = KontoNr

        If Microsoft.VisualBasic.Mid(KontoNr, 3, 1) = "9" Then
            Check_Methode_87 = Check_Methode_51(KontoNr)
            Exit Function
        End If

        For Stelle = 1 To 10
            GewichtA(Stelle) = Val(Microsoft.VisualBasic.Mid(KontoNr, Stelle, 1))
        Next Stelle

        ' Kontrollwichtung festlegen
        GewichtB(0) = 0
        ' GewichtB and GewichtM2 are two lookup tables indexed by the reduced sum 0–4. The final
        ' value of ZiffrenSumme picks which table gives the expected check digit.
        GewichtM2(0) = 7
        GewichtB(1) = 4
        GewichtM2(1) = 1
        GewichtB(2) = 3
        GewichtM2(2) = 5
        GewichtB(3) = 2
        GewichtM2(3) = 9
        GewichtB(4) = 6
        GewichtM2(4) = 8

        ' Stelle Suchen innerhalb der Grundnummer
        Stelle = 4
        ' The sum starts at the first non-zero digit from position 4 on. If digits 4–10 are all
        ' zero, the method returns KtoInvalid without any fallback.
        Do While GewichtA(Stelle) = 0
            If Stelle = 10 Then Exit Function
            Stelle += 1
        Loop
        ' Wichtung starts as the parity of that position (0 for even, 1 for odd) and flips on
        ' every digit. ZiffrenSumme starts at 0 and flips only on digits whose mapped value
        ' exceeds 5.
        Wichtung = Stelle Mod 2
        ZiffrenSumme = 0
        CheckSum = 0

        'Prüfsumme ermitteln
        Do While Stelle < 10
            ' Digits up to position 9 are summed, and digit 10, the check digit, is never
            ' remapped. The mapping turns 0 into 5, 1 into 6, 5 into 10 and 6 into 1, and leaves
            ' other digits as they are.
            Select Case GewichtA(Stelle)
                Case 0
                    GewichtA(Stelle) = 5
                Case 1
                    GewichtA(Stelle) = 6
                Case 5
                    GewichtA(Stelle) = 10
                Case 6
                    GewichtA(Stelle) = 1
            End Select
            ' While the two flags are equal the value is added, or 12 minus it when both flags are
            ' 0 and it exceeds 5. While they differ it is subtracted, or it minus 12 is added when
            ' Wichtung is 0 and it exceeds 5.
            If Wichtung = ZiffrenSumme Then
                If GewichtA(Stelle) > 5 Then
                    If Wichtung = 0 And ZiffrenSumme = 0 Then
                        Wichtung = 1
                        ZiffrenSumme = 1
                        CheckSum = CheckSum + 6 - (GewichtA(Stelle) - 6)
                    Else
                        Wichtung = 0
                        ZiffrenSumme = 0
                        CheckSum = CheckSum + GewichtA(Stelle)
                    End If
                Else
                    If Wichtung = 0 And ZiffrenSumme = 0 Then
                        Wichtung = 1
                        CheckSum = CheckSum + GewichtA(Stelle)
                    Else
                        Wichtung = 0
                        CheckSum = CheckSum + GewichtA(Stelle)
                    End If
                End If
            Else
                If GewichtA(Stelle) > 5 Then
                    If Wichtung = 0 Then
                        Wichtung = 1
                        ZiffrenSumme = 0
                        CheckSum = CheckSum - 6 + (GewichtA(Stelle) - 6)
                    Else
                        Wichtung = 0
                        ZiffrenSumme = 1
                        CheckSum = CheckSum - GewichtA(Stelle)
                    End If
                Else
                    If Wichtung = 0 Then
                        Wichtung = 1
                        CheckSum = CheckSum - GewichtA(Stelle)
                    Else
                        Wichtung = 0
                        CheckSum = CheckSum - GewichtA(Stelle)
                    End If
                End If
            End If
            Stelle = Stelle + 1
        Loop

        ' Negative Prüfsumme 0 bis 4 machen
        Do While CheckSum < 0 Or CheckSum > 4
            If CheckSum > 4 Then
                CheckSum = CheckSum - 5
            Else
                CheckSum = CheckSum + 5
            End If
        Loop

        'Kontrollziffer aus Kontrolltabelle holen (PZi)
        If ZiffrenSumme = 0 Then
            CheckZiffer = GewichtB(CheckSum)
        Else
            CheckZiffer = GewichtM2(CheckSum)
        End If
        ' Example: for "0000000018" the first non-zero digit is at position 9, so Wichtung = 1.
        ' Its 1 maps to 6, the flags differ and 6 > 5, so CheckSum = −6 and ZiffrenSumme = 1. Then
        ' −6 reduces to 4, and GewichtM2(4) = 8 equals digit 10.
        If CheckZiffer = GewichtA(10) Then
            Check_Methode_87 = KtoResult.KtoValid
        ElseIf GewichtA(4) = 0 Then
            ' Digit 4 is 0 here only if it was 0 originally, since no mapping produces 0. In that
            ' case the check digit shifted by 5 is also accepted, so "0000000013" passes as well.
            If CheckZiffer > 4 Then
                CheckZiffer = CheckZiffer - 5
            Else
                CheckZiffer = CheckZiffer + 5
            End If
            If CheckZiffer = GewichtA(10) Then Check_Methode_87 = KtoResult.KtoValid
        End If
        ' The fallbacks run in order: method 33 on digits 5 to 10, then a modulus 7 test, then
        ' method 06 on digits 4 to 10. Each later step runs only while the result is not
        ' KtoValid.
        If Check_Methode_87 = KtoResult.KtoInvalid Then
            Check_Methode_87 = Check_Methode_33(Microsoft.VisualBasic.Mid(KontoNr, 5))
            If Check_Methode_87 <> KtoResult.KtoValid Then
                ' Digit 10 is split off and digits 5–9 are weighted 2 to 6 from the right. KontoNr
                ' is still the full padded number because the first test worked on GewichtA.
                Stelle = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                KontoNr = Microsoft.VisualBasic.Mid(KontoNr, 5)
                CheckSum = 0
                Wichtung = 2
                Do While KontoNr.Length > 0
                    ZiffrenSumme = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                    KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                    Multiply = ZiffrenSumme * Wichtung
                    CheckSum = CheckSum + Multiply
                    Wichtung = Wichtung + 1
                    If Wichtung > 7 Then Wichtung = 2
                Loop
                CheckZiffer = 7 - (CheckSum Mod 7)
                If CheckSum Mod 7 = 0 Then CheckZiffer = 0
                If CheckZiffer = Stelle Then Check_Methode_87 = KtoResult.KtoValid
                If Check_Methode_87 <> KtoResult.KtoValid Then
                    ' KontoNr was consumed by the loop, so method 06 gets digits 4–10 from
                    ' SAVKtoNr, and its result replaces the non-valid one.
                    Check_Methode_87 = Check_Methode_06(Microsoft.VisualBasic.Mid(SAVKtoNr, 4))
                End If
            End If
        End If
    End Function

End Class
