' Validates the trailing check digit of a digit string, returning a KtoResult (KtoValid,
' KtoInvalid or, in one case, KtoNoCheck). Most functions use the same pattern. They default to
' KtoInvalid, take the last character as the check digit n, and walk the remaining characters from
' right to left. Each digit is multiplied by a cycling weight, and the sum is reduced modulo 10 or
' 11 into an expected digit that is compared with n. Methods 08, 13 and 15 delegate to
' Check_Methode_00 or Check_Methode_06 on a slice of the input. Methods 13, 14, 15, 17 and 23
' first pass the input through FillKontoNr and then read fixed character positions. Method 13 can
' also write the class field _NewKontoNr.
Option Strict Off
Option Explicit On

Partial Class clsKtoCheck

    ''' <summary>
    ''' Weights alternate 2,1,2,… from the rightmost non-check digit, and a product of 10 or more is
    ''' replaced by Quersumme(product). Example "1230": n=0, then 3*2=6, 2*1=2, 1*2=2, so summe=10
    ''' and the expected digit is 10-0=10, mapped to 0, giving valid.
    ''' </summary>
    Public Function Check_Methode_00(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        ' Set first so that every path that does not match n ends as KtoInvalid.
        Check_Methode_00 = KtoResult.KtoInvalid


        ' KontoNr must hold at least one character, because for an empty string Len-1 is -1 and
        ' Left raises an ArgumentException. Val turns a non-numeric character into 0.
        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        ' Each pass strips one character, so the loop runs once per remaining character and the
        ' weight advances in step with the position.
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            If temp >= 10 Then temp = Quersumme(temp)
            summe = summe + temp
            If m = 2 Then
                m = 1
            Else
                m = 2
            End If
        Loop
        ' The sum is never negative here, so summe Mod 10 is its last digit; a remainder of 0
        ' yields 10, which the next line folds to 0.
        pruefzahl = 10 - (summe Mod 10)

        If pruefzahl = 10 Then pruefzahl = 0

        If n = pruefzahl Then Check_Methode_00 = KtoResult.KtoValid

    End Function

    ''' <summary>
    ''' Weights cycle 3,7,1 from the right. The expected digit is 10 minus the last digit of the
    ''' sum, with 10 mapped to 0. Example "1237": 3*3+2*7+1*1=24, so the expected digit is 10-4=6
    ''' and "1237" is invalid.
    ''' </summary>
    Public Function Check_Methode_01(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_01 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 3
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            If m = 3 Then
                m = 7
            ElseIf m = 7 Then
                m = 1
            Else
                m = 3
            End If
        Loop
        ' With Option Strict Off, Right on the Integer converts it to its decimal text, so this
        ' takes the last digit of summe.
        pruefzahl = Val(Right(summe, 1))
        pruefzahl = 10 - pruefzahl
        If pruefzahl = 10 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_01 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Modulus 11 with weights 2 to 9 repeating from the right. A remainder of 1 makes the number
    ''' invalid outright; remainder 0 expects 0, and any other remainder r expects 11-r.
    ''' </summary>
    Public Function Check_Methode_02(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_02 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 9 Then m = 2
        Loop
        ' Remainder 1 would give an expected digit of 10, which no single digit can match, so the
        ' function exits with the default KtoInvalid.
        If summe Mod 11 = 1 Then
            Exit Function
        Else
            pruefzahl = 11 - (summe Mod 11)
        End If
        ' Needed because the Else branch yields 11 for a remainder of 0.
        If (summe Mod 11) = 0 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_02 = KtoResult.KtoValid
    End Function


    ''' <summary>
    ''' Same alternating 2,1 weights as Check_Methode_00, but the products are added as they are,
    ''' without Quersumme.
    ''' </summary>
    Public Function Check_Methode_03(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_03 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            If m = 2 Then
                m = 1
            Else
                m = 2
            End If
        Loop
        pruefzahl = 10 - Val(Right(summe, 1))
        If pruefzahl = 10 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_03 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Same as Check_Methode_02 except that the weights cycle 2 to 7.
    ''' </summary>
    Public Function Check_Methode_04(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_04 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 7 Then m = 2
        Loop
        If summe Mod 11 = 1 Then
            Exit Function
        Else
            pruefzahl = 11 - (summe Mod 11)
        End If
        If (summe Mod 11) = 0 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_04 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Weights cycle 7,3,1 from the right, then the sum is reduced with the same last-digit rule as
    ''' Check_Methode_01.
    ''' </summary>
    Public Function Check_Methode_05(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_05 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 7
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            If m = 7 Then
                m = 3
            ElseIf m = 3 Then
                m = 1
            Else
                m = 7
            End If
        Loop
        pruefzahl = 10 - Val(Right(summe, 1))
        If pruefzahl = 10 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_05 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Weights 2 to 7. Unlike Check_Methode_04, remainder 1 (expected digit 10) and remainder 0
    ''' (expected digit 11) both map to 0 instead of rejecting.
    ''' </summary>
    Public Function Check_Methode_06(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_06 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 7 Then m = 2
        Loop
        pruefzahl = 11 - (summe Mod 11)
        If pruefzahl >= 10 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_06 = KtoResult.KtoValid
    End Function


    ''' <summary>
    ''' Same as Check_Methode_02 but with weights 2 to 10; remainder 1 still forces KtoInvalid.
    ''' </summary>
    Public Function Check_Methode_07(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_07 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 10 Then m = 2
        Loop
        If summe Mod 11 = 1 Then
            Exit Function
        Else
            pruefzahl = 11 - (summe Mod 11)
        End If
        If (summe Mod 11) = 0 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_07 = KtoResult.KtoValid
    End Function

    Public Function Check_Methode_08(ByVal KontoNr As String) As KtoResult

        Check_Methode_08 = KtoResult.KtoNoCheck

        ' Val reads the leading numeric part of the string. Values below 60000 skip the
        ' calculation and keep KtoNoCheck.
        If Val(KontoNr) >= 60000 Then
            Check_Methode_08 = Check_Methode_00(KontoNr)
        End If

    End Function

    ''' <summary>
    ''' Weights 2 to 10. Remainders 0 and 1 both expect 0; otherwise the expected digit is 11 minus
    ''' the remainder.
    ''' </summary>
    Public Function Check_Methode_10(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_10 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 10 Then m = 2
        Loop
        pruefzahl = 11 - (summe Mod 11)
        If (summe Mod 11 = 1) Or (summe Mod 11 = 0) Then _
          pruefzahl = 0
        If n = pruefzahl Then Check_Methode_10 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Weights 2 to 10. Remainder 1 gives 10, which is replaced by 9; remainder 0 gives 11, which
    ''' the ElseIf turns into 0.
    ''' </summary>
    Public Function Check_Methode_11(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_11 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 10 Then m = 2
        Loop
        pruefzahl = 11 - (summe Mod 11)
        If pruefzahl = 10 Then
            pruefzahl = 9
        ElseIf (summe Mod 11) = 0 Then
            pruefzahl = 0
        End If
        If n = pruefzahl Then Check_Methode_11 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Weights cycle 1,3,7 from the right, with the last-digit reduction used by Check_Methode_01.
    ''' </summary>
    Public Function Check_Methode_12(ByVal KontoNr As String) As KtoResult
        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_12 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 1
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            If m = 1 Then
                m = 3
            ElseIf m = 3 Then
                m = 7
            Else
                m = 1
            End If
        Loop
        pruefzahl = 10 - Val(Right(summe, 1))
        If pruefzahl = 10 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_12 = KtoResult.KtoValid
    End Function

    Public Function Check_Methode_13(ByVal KontoNr As String) As KtoResult

        ' This initial value is always overwritten by the call below.
        Check_Methode_13 = KtoResult.KtoValid

        KontoNr = FillKontoNr(KontoNr)

        ' Only characters 2 to 8 of the filled string are checked; Check_Methode_00 treats the
        ' last of these seven as the check digit.
        Check_Methode_13 = Check_Methode_00(Mid(KontoNr, 2, 7))

        If Check_Methode_13 = KtoResult.KtoValid Then
        ElseIf (Right(KontoNr, 2) <> "00") And (Left(KontoNr, 2) = "00") Then
            ' Ersatzverfahren
            KontoNr = Mid(KontoNr, 3) & "00"
            ' Retry after dropping the first two characters and appending "00". For example,
            ' "0012345678" becomes "1234567800", and its characters 2 to 8 are checked again.
            Check_Methode_13 = Check_Methode_00(Mid(KontoNr, 2, 7))
            If Check_Methode_13 = KtoResult.KtoValid Then
                ' The shifted string is kept only when the retry succeeds, so a failed retry
                ' leaves _NewKontoNr as it was.
                _NewKontoNr = KontoNr
            End If
        End If

    End Function

    ''' <summary>
    ''' After FillKontoNr, the check digit is the last character and characters 4 to 9 are weighted
    ''' 2 to 7 from the right. Remainder 1 rejects, and remainder 0 expects 0.
    ''' </summary>
    Public Function Check_Methode_14(ByVal KontoNr As String) As KtoResult


        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_14 = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        n = Val(Right(KontoNr, 1))
        ' The six-character slice excludes the check digit, so the loop below sees only the
        ' weighted digits.
        KontoNr = Mid(KontoNr, 4, 6)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 7 Then m = 2
        Loop
        If summe Mod 11 = 1 Then
            Exit Function
        Else
            pruefzahl = 11 - (summe Mod 11)
        End If
        If (summe Mod 11) = 0 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_14 = KtoResult.KtoValid

    End Function

    ''' <summary>
    ''' Characters 6 to 10 of the filled string go to Check_Methode_06, which takes the last of
    ''' these five as the check digit.
    ''' </summary>
    Public Function Check_Methode_15(ByVal KontoNr As String) As KtoResult
        KontoNr = FillKontoNr(KontoNr)
        Check_Methode_15 = Check_Methode_06(Mid(KontoNr, 6, 5))
    End Function

    ''' <summary>
    ''' Weights 2 to 7 as in Check_Methode_04, except that a remainder of 1 is not an outright
    ''' rejection.
    ''' </summary>
    Public Function Check_Methode_16(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer
        Dim st_Kn2 As String

        Check_Methode_16 = KtoResult.KtoInvalid

        ' A copy is kept because the loop consumes KontoNr, and the remainder-1 case needs the
        ' last two characters.
        st_Kn2 = KontoNr

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 7 Then m = 2
        Loop
        If summe Mod 11 = 1 Then
            ' With remainder 1, the number is valid when the second-to-last character equals the
            ' last one, for example "…55".
            If Left(Right(st_Kn2, 2), 1) = Right(st_Kn2, 1) Then
                Check_Methode_16 = KtoResult.KtoValid
            End If
        Else
            pruefzahl = 11 - (summe Mod 11)
            If (summe Mod 11) = 0 Then pruefzahl = 0
            If n = pruefzahl Then Check_Methode_16 = KtoResult.KtoValid
        End If

    End Function

    ''' <summary>
    ''' Uses a fixed window after FillKontoNr. The check digit is character 8, and characters 2 to 7
    ''' are read left to right with weights 1,2,1,2,1,2.
    ''' </summary>
    Public Function Check_Methode_17(ByVal KontoNr As String) As KtoResult

        ' Doppelte Zählweise

        Dim a As Integer
        Dim s As Integer
        Dim n As Integer
        Dim i As Integer
        Dim t As Integer

        Check_Methode_17 = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' The check digit sits inside the string, so the characters after position 8 play no part.
        n = Val(Mid(KontoNr, 8, 1))

        KontoNr = Mid(KontoNr, 2, 6)

        s = 1
        For i = 1 To Len(KontoNr)
            a = CInt(Val(Mid(KontoNr, i, 1))) * s
            ' Only the weight-2 positions (i = 2, 4, 6) can produce 10 or more; those products are
            ' replaced by Quersumme.
            If a >= 10 And (i = 2 Or i = 4 Or i = 6) Then a = Quersumme(a)
            t = t + a
            If s = 1 Then s = 2 Else s = 1
        Next i

        ' Example "111111": 1+2+1+2+1+2=9, so t becomes 8 and the expected digit is 10-8=2.
        t = t - 1

        ' The loop counter i is reused here to hold the expected check digit.
        i = 10 - (t Mod 11)
        If t Mod 11 = 0 Then i = 0

        If n = i Then Check_Methode_17 = KtoResult.KtoValid

    End Function

    ''' <summary>
    ''' Weights cycle 3,9,7,1 from the right, with the last-digit reduction used by
    ''' Check_Methode_01.
    ''' </summary>
    Public Function Check_Methode_18(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_18 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 3
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            If m = 3 Then
                m = 9
            ElseIf m = 9 Then
                m = 7
            ElseIf m = 7 Then
                m = 1
            Else
                m = 3
            End If
        Loop
        pruefzahl = 10 - Val(Right(summe, 1))
        If pruefzahl = 10 Then pruefzahl = 0
        If n = pruefzahl Then Check_Methode_18 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Modulus 11 with the remainder handling of Check_Methode_10; only the weight sequence
    ''' differs.
    ''' </summary>
    Public Function Check_Methode_19(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_19 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            ' Resetting to 1 makes the cycle 2,3,…,9,1,2,…, so every ninth position from the right
            ' is weighted 1.
            If m > 9 Then m = 1
        Loop
        pruefzahl = 11 - (summe Mod 11)
        If (summe Mod 11 = 1) Or (summe Mod 11 = 0) Then _
          pruefzahl = 0
        If n = pruefzahl Then Check_Methode_19 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Modulus 11 with the remainder handling of Check_Methode_10; only the weight sequence
    ''' differs.
    ''' </summary>
    Public Function Check_Methode_20(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_20 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            ' The first pass uses 2 to 9, after which the weights repeat 3 to 9, so weight 2
            ' appears only on the first position.
            If m > 9 Then m = 3
        Loop
        pruefzahl = 11 - (summe Mod 11)
        If (summe Mod 11 = 1) Or (summe Mod 11 = 0) Then _
          pruefzahl = 0
        If n = pruefzahl Then Check_Methode_20 = KtoResult.KtoValid
    End Function


    ''' <summary>
    ''' Alternating 2,1 weights with Quersumme applied to each product of 10 or more, as in
    ''' Check_Methode_00.
    ''' </summary>
    Public Function Check_Methode_21(ByVal KontoNr As String) As KtoResult
        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_21 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 2
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            If temp >= 10 Then temp = _
              Quersumme(temp)
            summe = summe + temp
            If m = 2 Then
                m = 1
            Else
                m = 2
            End If
        Loop
        ' Repeats Quersumme until a single digit remains, instead of taking the sum modulo 10.
        Do While summe >= 10
            summe = Quersumme(summe)
        Loop
        ' No mapping of 10 to 0 follows, so the expected digit comes straight from the reduced
        ' sum.
        pruefzahl = 10 - summe
        If n = pruefzahl Then Check_Methode_21 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' Weights alternate 3,1 from the right, but only the last digit of each product enters the
    ''' sum.
    ''' </summary>
    Public Function Check_Methode_22(ByVal KontoNr As String) As KtoResult

        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer

        Check_Methode_22 = KtoResult.KtoInvalid

        n = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        m = 3
        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            ' For example, 7*3=21 contributes only 1.
            summe = summe + Val(Right(temp, 1))
            If m = 3 Then m = 1 Else m = 3
        Loop
        ' Equivalent to 10 minus the last digit of the sum, with 10 mapped to 0.
        If summe Mod 10 = 0 Then
            pruefzahl = 0
        Else
            pruefzahl = 10 - summe Mod 10
        End If
        If pruefzahl = n Then Check_Methode_22 = KtoResult.KtoValid
    End Function

    ''' <summary>
    ''' After FillKontoNr, the check digit is character 7. Characters 1 to 6 are weighted 2 to 7
    ''' from the right, and any characters after position 7 are ignored.
    ''' </summary>
    Public Function Check_Methode_23(ByVal KontoNr As String) As KtoResult
        Dim a As Integer
        Dim m As Integer
        Dim temp As Integer
        Dim n As Integer
        Dim summe As Integer
        Dim pruefzahl As Integer
        Dim KontoSave As String

        Check_Methode_23 = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)

        ' Saved because the loop consumes KontoNr, and the remainder-1 case compares characters of
        ' the filled string.
        KontoSave = KontoNr

        n = Val(Mid(KontoNr, 7, 1))
        KontoNr = Left(KontoNr, 6)
        m = 2

        Do While KontoNr.Length > 0
            a = Val(Right(KontoNr, 1))
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            temp = a * m
            summe = summe + temp
            m = m + 1
            If m > 7 Then m = 2
        Loop

        ' Remainder 1 accepts when characters 6 and 7 are equal, remainder 0 expects 0, and any
        ' other remainder r expects 11-r. For example, a sum of 30 leaves remainder 8, so the
        ' expected digit is 3.
        Select Case summe Mod 11
            Case 1
                KontoNr = KontoSave
                If Mid(KontoNr, 6, 1) = Mid(KontoNr, 7, 1) Then Check_Methode_23 = KtoResult.KtoValid
            Case 0
                pruefzahl = 0
                If n = pruefzahl Then Check_Methode_23 = KtoResult.KtoValid
            Case Else
                pruefzahl = 11 - (summe Mod 11)
                If n = pruefzahl Then Check_Methode_23 = KtoResult.KtoValid
        End Select

    End Function

End Class
