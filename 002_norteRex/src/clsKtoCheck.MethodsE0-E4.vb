' Check-digit routines for account-number methods E0 to E4, each taking the number as a string and
' returning a KtoResult. Each routine first passes the number through FillKontoNr. E0, E1 and E2
' split off the last character as the check digit and weight the remaining characters from right
' to left. E3 and E4 chain two other methods and fall back to the second method whenever the first
' does not return KtoValid.
Partial Friend Class clsKtoCheck

    Enum KtoResult
        KtoValid = 0
        KtoNoCheck = 1
        KtoInvalid = 2
    End Enum

    Public Function Check_Methode_E0(ByVal KontoNr As String) As KtoResult
        Dim Result As KtoResult
        Dim PruefZahl As Integer
        Dim Wichtung As Integer
        Dim Pruefziffer As Integer
        Dim Berechnet As Integer
        Dim StellenWert As Integer
        Dim StellenSumme As Integer

        Result = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        Pruefziffer = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
        Wichtung = 2
        Do While KontoNr.Length > 0
            StellenWert = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            StellenSumme = (StellenWert * Wichtung)
            ' A weighted product of 10 or more, possible only with weight 2 (for example 7 × 2 =
            ' 14), is replaced by the result of Quersumme before it is added.
            If StellenSumme >= 10 Then StellenSumme = Quersumme(StellenSumme)
            PruefZahl = PruefZahl + StellenSumme
            If Wichtung = 2 Then Wichtung = 1 Else Wichtung = 2
        Loop

        ' Seven is added to the sum, and Right takes the last decimal digit of the result, so the
        ' sum 25 gives 32, then 2, then 10 - 2 = 8.
        Berechnet = 10 - Val(Microsoft.VisualBasic.Right((PruefZahl + 7), 1))
        If Berechnet = 10 Then Berechnet = 0
        If Pruefziffer = Berechnet Then
            Result = KtoResult.KtoValid
        Else
            Result = KtoResult.KtoInvalid
        End If
        Check_Methode_E0 = Result

    End Function

    Public Function Check_Methode_E1(ByVal KontoNr As String) As KtoResult
        Dim Result As KtoResult
        Dim PruefZahl As Integer
        Dim Position As Integer
        Dim Wichtung As Integer
        Dim Pruefziffer As Integer
        Dim StellenWert As Integer
        Dim StellenSumme As Integer
        Dim Rest As Integer

        Result = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        Pruefziffer = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
        Position = 1
        Do While KontoNr.Length > 0
            ' Asc gives the character code, not the digit value, so the digit '3' contributes 51
            ' times its weight.
            StellenWert = Asc(Microsoft.VisualBasic.Right(KontoNr, 1))
            KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
            ' The weights 1, 2, 3, 4, 5, 6, 11, 10 and 9 apply from the rightmost remaining
            ' character leftwards.
            Wichtung = Microsoft.VisualBasic.Choose(Position, 1, 2, 3, 4, 5, 6, 11, 10, 9)
            StellenSumme = StellenWert * Wichtung
            PruefZahl = PruefZahl + StellenSumme
            Position = Position + 1
        Loop

        ' The check digit can only be 0 to 9, so a remainder of 10 never matches and the number is
        ' invalid.
        Rest = PruefZahl Mod 11

        If Pruefziffer = Rest Then
            Result = KtoResult.KtoValid
        Else
            Result = KtoResult.KtoInvalid
        End If
        Check_Methode_E1 = Result

    End Function

    Public Function Check_Methode_E2(ByVal KontoNr As String) As KtoResult
        Dim Result As KtoResult
        Dim PruefZahl As Integer
        Dim Wichtung As Integer
        Dim Pruefziffer As Integer
        Dim Berechnet As Integer
        Dim StellenWert As Integer
        Dim StellenSumme As Integer

        Result = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        Pruefziffer = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
        KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)

        ' If the first digit after the check digit is 6 to 9, the block is skipped and the initial
        ' KtoInvalid is returned.
        If Val(Microsoft.VisualBasic.Left(KontoNr, 1)) < 6 Then

            ' The fixed prefix takes part in the 2/1 weighting, which continues leftwards through
            ' it after the account digits.
            KontoNr = "438320" & KontoNr
            Wichtung = 2
            Do While KontoNr.Length > 0
                StellenWert = Val(Microsoft.VisualBasic.Right(KontoNr, 1))
                KontoNr = Microsoft.VisualBasic.Left(KontoNr, Len(KontoNr) - 1)
                StellenSumme = (StellenWert * Wichtung)
                If StellenSumme >= 10 Then StellenSumme = Quersumme(StellenSumme)
                PruefZahl = PruefZahl + StellenSumme
                If Wichtung = 2 Then Wichtung = 1 Else Wichtung = 2
            Loop

            ' For example, a sum of 37 gives 10 - 7 = 3, and a sum of 40 gives 10, which the next
            ' line maps to 0.
            Berechnet = 10 - (PruefZahl Mod 10)
            If Berechnet = 10 Then Berechnet = 0

            If Pruefziffer = Berechnet Then
                Result = KtoResult.KtoValid
            Else
                Result = KtoResult.KtoInvalid
            End If

        End If

        Check_Methode_E2 = Result
    End Function

    Public Function Check_Methode_E3(ByVal KontoNr As String) As KtoResult
        Dim Result As KtoResult

        Result = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        'In einem ersten Durchlauf prüfen Sie die Konten-Nummer nach Methode 00.

        Result = Check_Methode_00(KontoNr)
        ' Any result other than KtoValid from method 00 leads to a second check by method 21, and
        ' that second result is returned unchanged.
        If Result <> KtoResult.KtoValid Then
            'Ergibt sich nach Prüfung der Methode 00 keine Gültigkeitsaussage, so prüfen Sie die Konten- 
            'Nummer im zweiten Durchlauf nach der Methode 21.
            Result = Check_Methode_21(KontoNr)
        End If
        Check_Methode_E3 = Result
    End Function

    Public Function Check_Methode_E4(ByVal KontoNr As String) As KtoResult
        Dim Result As KtoResult

        Result = KtoResult.KtoInvalid

        KontoNr = FillKontoNr(KontoNr)
        'In einem ersten Durchlauf prüfen Sie die Konten-Nummer nach Methode 02.

        Result = Check_Methode_02(KontoNr)
        ' The padded number is checked by method 02 first, and method 00 decides only when 02 does
        ' not return KtoValid.
        If Result <> KtoResult.KtoValid Then
            'Ergibt sich nach Prüfung der Methode 02 keine Gültigkeitsaussage, so prüfen Sie die Konten- 
            'Nummer im zweiten Durchlauf nach der Methode 00.
            Result = Check_Methode_00(KontoNr)
        End If
        Check_Methode_E4 = Result
    End Function

End Class
