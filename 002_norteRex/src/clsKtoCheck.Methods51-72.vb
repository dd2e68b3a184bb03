' Implements a series of account-number check-digit rules, each taking the account number as a
' string and returning a KtoResult of valid, invalid or not checkable. Most rules share one
' pattern: split off the check digit with Right/Left, walk the remaining digits from the right
' with cycling or table-driven weights, reduce the sum modulo 11, 7 or 10, and compare the result
' with the check digit. Many functions only reshape the number (drop leading positions, move a
' digit, cut a range) and then delegate to other Check_Methode functions, so their result is
' whatever the delegate returns. Positions are mostly counted on the string FillKontoNr returns.
' Methods 52 and 53 also read the _bankCode field, and method 63 writes _NewKontoNr as a side
' effect.
Partial Friend Class clsKtoCheck

  Function Check_Methode_51(KontoNr As String) As KtoResult
    Dim Checked As Integer, erg As Integer
    Dim Summe As Integer = 0, Wichtung As Integer = 0, Quersum As Integer
    Dim Hilf As String
    Dim tmp As Integer

    ' Invalid is the default, and each branch below only raises the result to valid when a
    ' computed digit matches.
    Check_Methode_51 = KtoResult.KtoInvalid
    KontoNr = FillKontoNr(KontoNr)

    Hilf = KontoNr
    ' A 9 at position 3 selects the mod-11 path, which first tries the number from position 3 on
    ' and then, if that fails, the whole string.
    If Mid(KontoNr, 3, 1) = "9" Then
      KontoNr = Mid(KontoNr, 3)
      Checked = Val(Right(KontoNr, 1))
      KontoNr = Left(KontoNr, Len(KontoNr) - 1)
      ' Weights grow by one per digit from the right and never wrap, so the seven digits before
      ' the check get 2 through 8; e.g. a remainder of 3 requires check digit 11 - 3 = 8.
      Wichtung = 2
      While Not (KontoNr = "")
        tmp = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        Quersum = tmp * Wichtung
        Summe = Summe + Quersum
        Wichtung = Wichtung + 1
      End While
      erg = 11 - (Summe Mod 11)
      ' Remainders 0 and 1 give 11 and 10, neither of which is a single digit, so both map to
      ' check digit 0.
      If erg = 11 Or erg = 10 Then erg = 0
      If Checked = erg Then Check_Methode_51 = KtoResult.KtoValid
      If Check_Methode_51 = KtoResult.KtoInvalid Then
        ' Second attempt on the full string: nine digits before the check digit, with weights 2 to
        ' 10.
        KontoNr = Hilf
        Checked = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        Summe = 0 : Wichtung = 2
        While Not (KontoNr = "")
          tmp = Val(Right(KontoNr, 1))
          KontoNr = Left(KontoNr, Len(KontoNr) - 1)
          Quersum = tmp * Wichtung
          Summe = Summe + Quersum
          Wichtung = Wichtung + 1
        End While
        erg = 11 - (Summe Mod 11)
        If erg = 11 Or erg = 10 Then erg = 0
        If Checked = erg Then Check_Methode_51 = KtoResult.KtoValid
      End If


    Else
      ' Otherwise four alternatives run in order and the first valid one wins: method 06 on
      ' positions 4-10, method 33 on 5-10, method 00 on 4-10, and finally the mod-7 test below on
      ' 5-10.
      Check_Methode_51 = Check_Methode_06(Mid(KontoNr, 4))
      If Check_Methode_51 = KtoResult.KtoInvalid Then
        Check_Methode_51 = Check_Methode_33(Mid(KontoNr, 5))
        If Check_Methode_51 = KtoResult.KtoInvalid Then
          Check_Methode_51 = Check_Methode_00(Mid(KontoNr, 4))
          If Check_Methode_51 = KtoResult.KtoInvalid Then
            KontoNr = Mid(KontoNr, 5)
            Checked = Val(Right(KontoNr, 1))
            ' A mod-7 result is at most 6, so check digits 7, 8 and 9 can never match and are
            ' rejected at once.
            If Checked >= 7 Then
              Check_Methode_51 = KtoResult.KtoInvalid : Exit Function
            End If
            KontoNr = Left(KontoNr, Len(KontoNr) - 1)
            ' Summe is still 0 here because this branch never ran the mod-11 loops; with five
            ' digits before the check digit the weights only reach 6, so the wrap back to 2 does
            ' not fire.
            Wichtung = 2
            While Not (KontoNr = "")
              tmp = Val(Right(KontoNr, 1))
              KontoNr = Left(KontoNr, Len(KontoNr) - 1)
              Quersum = tmp * Wichtung
              Summe = Summe + Quersum
              Wichtung = Wichtung + 1
              If Wichtung > 7 Then
                Wichtung = 2
              End If
            End While
            erg = 7 - (Summe Mod 7)
            ' A remainder of 0 would give 7, which maps to 0; e.g. a sum of 30 leaves 2 and
            ' requires check digit 5.
            If erg = 7 Then erg = 0
            If Checked = erg Then Check_Methode_51 = KtoResult.KtoValid

          End If
        End If
      End If
    End If
  End Function

  Function Check_Methode_52(ByVal KontoNr As String) As KtoResult

    Dim BereinigteKtoNr As String
    Dim Hilf As String
    Dim Z1 As Integer, Z2 As Integer
    Dim S As Integer, Su As Integer, Zr As Integer
    Dim Gew As Integer
    Dim Soll As Integer

    Check_Methode_52 = KtoResult.KtoInvalid
    ' Ten-digit numbers starting with 9 go to method 20, eight-digit numbers get the bank-code
    ' based test, and any other length is reported as not checkable.
    If KontoNr.Length = 10 And Left(KontoNr, 1) = "9" Then
      Check_Methode_52 = Check_Methode_20(KontoNr)

    ElseIf KontoNr.Length = 8 Then
      BereinigteKtoNr = Right(_bankCode, 4) + Left(KontoNr, 2)   'Kodierung BLZ (gekürzt um drei Stellen laut Anlage 2A) und  KontoNr gekürzt um die ersten zwei Stellen
      BereinigteKtoNr = BereinigteKtoNr + OhneNullen(Mid(KontoNr, 3)) 'Konten auf fünfte Stelle kürzen
      If BereinigteKtoNr.Length > 12 Then BereinigteKtoNr = Left(BereinigteKtoNr, 12)
      ' The sixth character of the built string, which is the account's second digit, is the check
      ' digit. It is replaced by P, so it adds nothing to the sum (Val of P is 0), while its
      ' weight is still recorded.
      Soll = Val(Mid(BereinigteKtoNr, 6, 1))
      BereinigteKtoNr = Left(BereinigteKtoNr, 5) & "P" & Mid(BereinigteKtoNr, 7)
      '       Tabelle einlesen und die Elemente von 0-9 vom Wert 2 bis 0 jeweils absteigen.
      Hilf = "2485A9736124"
      ' Weights are taken from the table left to right while the string is consumed from the
      ' right, so the last character gets 2, the next 4, then 8, 5, 10 (the A), 9, 7, 3, 6, 1, 2,
      ' 4; the cut to 12 characters keeps the table from running out.
      Gew = 0
      While Not (BereinigteKtoNr = "")
        '      das erste Zeichen von Hilfstabelle auslesen und  Wert von Hilftabelle und "P"
        '      Wert verwenden oder Wert von BereinigteKtoNr mit Wert von Hilftabelle multplizieren
        If Left(Hilf, 1) = "A" Then
          Z2 = 10
        Else
          Z2 = Val(Left(Hilf, 1))
        End If
        Hilf = Mid(Hilf, 2)
        If Right(BereinigteKtoNr, 1) = "P" Then
          Gew = Z2
        End If
        Z1 = Val(Right(BereinigteKtoNr, 1))     ' letztes Zeichen von bereinigter Kontonummer
        BereinigteKtoNr = Left(BereinigteKtoNr, Len(BereinigteKtoNr) - 1)   ' letztes Zeichen der bereinigten Kontonummer abschneiden
        S = Z1 * Z2
        Su = Su + S
      End While

      ' The expected check digit is the x from 0 to 9 for which (remainder + x * Gew) Mod 11
      ' equals 10; e.g. remainder 4 and weight 2 give x = 3, since 4 + 6 = 10.
      Z2 = Su Mod 11      ' Zwischenschritt: Modulo Rest
      ' Zr stays -1 when no digit from 0 to 9 solves the equation, and -1 can never equal Soll, so
      ' such a number is invalid.
      Zr = -1
      For Z1 = 0 To 9
        Su = Z2 + Z1 * Gew
        If (Su Mod 11) = 10 Then
          Zr = Z1
          Exit For
        End If
      Next
      'Prüfe, ob Werte gleich sind
      If Zr = Soll Then
        Check_Methode_52 = KtoResult.KtoValid
      End If


    Else
      Check_Methode_52 = KtoResult.KtoNoCheck
    End If

  End Function

  Function Check_Methode_53(KontoNr As String) As KtoResult
    Dim BereinigteKtoNr As String
    Dim Hilf As String
    Dim Z1 As Integer, Z2 As Integer
    Dim S As Integer, Su As Integer, Zr As Integer
    Dim Gew As Integer
    Dim Soll As Integer

    Check_Methode_53 = KtoResult.KtoInvalid
    If KontoNr.Length = 10 And Left(KontoNr, 1) = "9" Then
      Check_Methode_53 = Check_Methode_20(KontoNr)

    ElseIf KontoNr.Length = 9 Then
      ' For nine-digit numbers the built string interleaves bank code and account: bank-code
      ' positions 5-6, account digit 2, the bank code's last character, account digits 1 and 3,
      ' then the account from position 4 on.
      BereinigteKtoNr = Mid(_bankCode, 5, 2) + Mid(KontoNr, 2, 1) + Right(_bankCode, 1) + Left(KontoNr, 1) + Mid(KontoNr, 3, 1)
      BereinigteKtoNr = BereinigteKtoNr + OhneNullen(Mid(KontoNr, 4))
      If BereinigteKtoNr.Length > 12 Then BereinigteKtoNr = Left(BereinigteKtoNr, 12)

      ' Position 6 of this string is account digit 3, which therefore acts as the check digit; the
      ' weighting and solving that follow are the same as in method 52.
      Soll = Val(Mid(BereinigteKtoNr, 6, 1))
      BereinigteKtoNr = Left(BereinigteKtoNr, 5) & "P" & Mid(BereinigteKtoNr, 7)
      '       Tabelle einlesen und die Elemente von 0-9 vom Wert 2 bis 0 jeweils absteigen.
      Hilf = "2485A9736124"
      Gew = 0
      While Not (BereinigteKtoNr = "")
        '      das erste Zeichen von Hilfstabelle auslesen und  Wert von Hilftabelle und "P"
        '      Wert verwenden oder Wert von BereinigteKtoNr mit Wert von Hilftabelle multplizieren
        If Left(Hilf, 1) = "A" Then
          Z2 = 10
        Else
          Z2 = Val(Left(Hilf, 1))
        End If
        Hilf = Mid(Hilf, 2)
        If Right(BereinigteKtoNr, 1) = "P" Then
          Gew = Z2
        End If
        Z1 = Val(Right(BereinigteKtoNr, 1))     ' letztes Zeichen von bereinigter Kontonummer
        BereinigteKtoNr = Left(BereinigteKtoNr, Len(BereinigteKtoNr) - 1)   ' letztes Zeichen der bereinigten Kontonummer abschneiden
        S = Z1 * Z2
        Su = Su + S
      End While

      Z2 = Su Mod 11
      Zr = -1
      For Z1 = 0 To 9
        Su = Z2 + Z1 * Gew
        If (Su Mod 11) = 10 Then
          Zr = Z1
          Exit For
        End If
      Next

      If Zr = Soll Then
        Check_Methode_53 = KtoResult.KtoValid
      End If

    Else
      ' Any length other than 9, apart from ten-digit numbers starting with 9, is reported as not
      ' checkable.
      Return KtoResult.KtoNoCheck
    End If
  End Function

  Function Check_Methode_54(KontoNr As String) As KtoResult
    Dim Checked As Integer
    Dim Erg As Integer
    Dim Gewicht As Integer
    Dim Summe As Integer
    Dim Quersum As Integer
    Dim Tmp As Integer

    Check_Methode_54 = KtoResult.KtoInvalid

    ' Only ten-digit numbers starting with 49 are checked. The last of the remaining eight digits
    ' is the check digit, and the seven before it get weights 2-7 and then 2 again.
    If KontoNr.Length = 10 And Left(KontoNr, 2) = "49" Then
      KontoNr = Mid(KontoNr, 3)
      Checked = Val(Right(KontoNr, 1))

      KontoNr = Left(KontoNr, Len(KontoNr) - 1)
      Gewicht = 2
      While Not (KontoNr = "")
        Tmp = Val(Right(KontoNr, 1))
        KontoNr = Left(KontoNr, Len(KontoNr) - 1)
        Quersum = Tmp * Gewicht
        Summe = Summe + Quersum
        Gewicht = Gewicht + 1
        If Gewicht > 7 Then Gewicht = 2
      End While
      Erg = 11 - (Summe Mod 11)

      ' Erg lies between 1 and 11. The value 1 is excluded here, and 10 or 11 can never equal one
      ' digit, so remainders 10, 1 and 0 make the number invalid; e.g. remainder 4 requires check
      ' digit 7.
      If Erg <> 0 And Erg <> 1 Then
        If Checked = Erg Then
          Check_Methode_54 = KtoResult.KtoValid
        End If
      End If
    End If
  End Function

  Function Check_Methode_55(ByVal KontoNr As String) As KtoResult
    Dim Checked As Integer
    Dim Erg As Integer
    Dim Wichtung As Integer
    Dim Summe As Integer
    Dim Quersum As Integer
    Dim Gewicht As String
    Dim tmp As Integer
    Check_Methode_55 = KtoResult.KtoInvalid
    ' No FillKontoNr is applied here, so the weights attach to the digits actually given, counted
    ' from the right.
    Checked = Val(Right(KontoNr, 1))
    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
    ' From the digit next to the check digit leftwards the weights are 2,3,4,5,6,7,8,7,8; any
    ' digit past the ninth gets weight 0 because Val of an empty string is 0.
    Gewicht = "234567878"

    While Not (KontoNr = "")
      tmp = Val(Right(KontoNr, 1))
      KontoNr = Left(KontoNr, Len(KontoNr) - 1)
      Wichtung = Val(Left(Gewicht, 1))
      Gewicht = Mid(Gewicht, 2)
      Quersum = tmp * Wichtung
      Summe = Summe + Quersum
    End While

    Erg = 11 - (Summe Mod 11)
    ' Remainders 0 and 1 both give check digit 0; e.g. a sum of 36 leaves 3 and requires 8.
    If (Summe Mod 11 = 1) Or (Summe Mod 11 = 0) Then Erg = 0
    If Checked = Erg Then Check_Methode_55 = KtoResult.KtoValid

  End Function

  Function Check_Methode_56(KontoNr As String) As KtoResult
    Dim Checked As Integer, erg As Integer
    Dim Summe As Integer = 0, Wichtung As Integer = 0, Quersum As Integer
    Dim Hilf As String
    Dim Tmp As Integer
    Check_Methode_56 = KtoResult.KtoInvalid
    Hilf = KontoNr
    Checked = Val(Right(KontoNr, 1))
    KontoNr = Left(KontoNr, Len(KontoNr) - 1)
    ' Weights 2 to 7 repeat from the right.
    Wichtung = 2
    While Not (KontoNr = "")
      Tmp = Val(Right(KontoNr, 1))
      KontoNr = Left(KontoNr, Len(KontoNr) - 1)
      Quersum = Tmp * Wichtung
      Summe = Summe + Quersum
      Wichtung = Wichtung + 1
      If Wichtung > 7 Then Wichtung = 2
    End While
    erg = 11 - (Summe Mod 11)

    ' Only ten-digit numbers starting with 9 replace the impossible results 10 and 11 with 7 and
    ' 8; for all other numbers those results cannot match a digit, so they stay invalid.
    If (erg = 10 Or erg = 11) _
       AndAlso (Hilf.Length = 10 And Left(Hilf, 1) = "9") Then
      If erg = 10 Then
        erg = 7
      Else
        erg = 8
      End If
    End If
    If Checked = erg Then Check_Methode_56 = KtoResult.KtoValid
  End Function

  Function Check_Methode_57(KontoNr As String) As KtoResult
    Check_Methode_57 = KtoResult.KtoInvalid
    KontoNr = FillKontoNr(KontoNr)
    ' A filled number with prefix 00 stays invalid.
    If Left(KontoNr, 2) = "00" Then Exit Function
    Dim KtoNrVorn As Integer
    Dim KtoNrKon As Integer
    KtoNrVorn = Val(Left(KontoNr, 2))
    Dim Wichtung As Integer, Pruefsumme As Integer
    Dim Zifferpruefsumme As Integer, KtoNrZiffer As Integer, i As Integer
    ' The first two digits select one of four rules, and every value from 01 to 99 falls into
    ' exactly one branch.
    If KtoNrVorn = 51 Or KtoNrVorn = 55 Or KtoNrVorn = 61 Or KtoNrVorn = 64 Or KtoNrVorn = 65 _
       Or KtoNrVorn = 66 Or KtoNrVorn = 70 Or (KtoNrVorn > 72 And KtoNrVorn < 83) _
       Or KtoNrVorn = 88 Or KtoNrVorn = 94 Or KtoNrVorn = 95 Then
      ' Numbers beginning 777777 or 888888 are accepted without any computation.
      If Left(KontoNr, 6) = "777777" Or Left(KontoNr, 6) = "888888" Then
        Check_Methode_57 = KtoResult.KtoValid
        Exit Function
      End If
      KtoNrZiffer = Val(Right(KontoNr, 1))
      ' Positions 1-9 get weights 1 and 2 alternately from the left, and any product above 9 is
      ' passed through Quersumme before it is added.
      Wichtung = 1
      For i = 1 To 9
        Zifferpruefsumme = Val(Mid(KontoNr, i, 1)) * Wichtung
        If Zifferpruefsumme > 9 Then Zifferpruefsumme = Quersumme(Zifferpruefsumme)
        Pruefsumme = Pruefsumme + Zifferpruefsumme
        If Wichtung = 1 Then Wichtung = 2 Else Wichtung = 1
      Next
      ' The check digit is ten minus the last digit of the sum, with 10 mapped to 0; e.g. a sum of
      ' 47 requires 3, and a sum of 40 requires 0.
      KtoNrKon = 10 - Val(Right(Pruefsumme, 1))
      If KtoNrKon = 10 Then KtoNrKon = 0
      If KtoNrZiffer = KtoNrKon Then Check_Methode_57 = KtoResult.KtoValid
    ElseIf KtoNrVorn >= 32 And KtoNrVorn <= 39 _
      Or KtoNrVorn >= 41 And KtoNrVorn <= 49 _
      Or KtoNrVorn = 52 Or KtoNrVorn = 53 Or KtoNrVorn = 54 _
      Or KtoNrVorn >= 56 And KtoNrVorn <= 60 _
      Or KtoNrVorn = 62 Or KtoNrVorn = 63 Or KtoNrVorn = 67 Or KtoNrVorn = 68 Or KtoNrVorn = 69 _
      Or KtoNrVorn = 71 Or KtoNrVorn = 72 Or KtoNrVorn >= 83 And KtoNrVorn <= 87 _
      Or KtoNrVorn = 89 Or KtoNrVorn = 90 Or KtoNrVorn = 92 Or KtoNrVorn = 93 _
      Or KtoNrVorn = 96 Or KtoNrVorn = 97 Or KtoNrVorn = 98 Then
      ' Here the check digit sits at position 3 and is skipped. The alternation only advances on
      ' counted positions, so positions 1, 2, 4, 5 and so on get weights 1, 2, 1, 2.
      KtoNrZiffer = Val(Mid(KontoNr, 3, 1))
      Wichtung = 1
      For i = 1 To 10
        If i <> 3 Then
          Zifferpruefsumme = Val(Mid(KontoNr, i, 1)) * Wichtung
          If Zifferpruefsumme > 9 Then Zifferpruefsumme = Quersumme(Zifferpruefsumme)
          Pruefsumme = Pruefsumme + Zifferpruefsumme
          If Wichtung = 1 Then Wichtung = 2 Else Wichtung = 1
        End If
      Next
      KtoNrKon = 10 - Val(Right(Pruefsumme, 1))
      If KtoNrKon = 10 Then KtoNrKon = 0
      If KtoNrZiffer = KtoNrKon Then Check_Methode_57 = KtoResult.KtoValid
    ElseIf KtoNrVorn = 40 Or KtoNrVorn = 50 Or KtoNrVorn = 91 Or KtoNrVorn = 99 Then
      Check_Methode_57 = KtoResult.KtoNoCheck
    ElseIf KtoNrVorn >= 1 And KtoNrVorn <= 31 Then
      ' Prefixes 01-31 have no check digit: one listed number is accepted outright, and any other
      ' is valid only if positions 3-4 lie between 01 and 12 and positions 7-9 are below 500.
      If KontoNr = "0185125434" Then
        Check_Methode_57 = KtoResult.KtoValid : Exit Function
      End If
      KtoNrVorn = Val(Mid(KontoNr, 3, 2))
      If KtoNrVorn >= 1 And KtoNrVorn <= 12 Then
        KtoNrVorn = Val(Mid(KontoNr, 7, 3))
        If KtoNrVorn < 500 Then
          Check_Methode_57 = KtoResult.KtoValid
        Else
          Check_Methode_57 = KtoResult.KtoInvalid
        End If
      Else
        Check_Methode_57 = KtoResult.KtoInvalid
      End If
    End If
  End Function

  Function Check_Methode_58(KontoNr As String) As KtoResult
    Dim TempKontoNr As String
    TempKontoNr = FillKontoNr(KontoNr)
    ' Positions 5-10 of the filled number go to method 02.
    KontoNr = Mid(TempKontoNr, 5)
    Return Check_Methode_02(KontoNr)
  End Function

  Function Check_Methode_59(KontoNr As String) As KtoResult
    Check_Methode_59 = KtoResult.KtoInvalid

    ' Inputs shorter than nine characters are reported as not checkable, and longer ones go
    ' unchanged to method 00.
    If KontoNr.Length < 9 Then
      Check_Methode_59 = KtoResult.KtoNoCheck
    Else
      Check_Methode_59 = Check_Methode_00(KontoNr)
    End If
  End Function

  Function Check_Methode_60(KontoNr As String) As KtoResult
    Dim TempKontoNr As String
    TempKontoNr = FillKontoNr(KontoNr)
    ' Positions 3-10 of the filled number go to method 00.
    KontoNr = Mid(TempKontoNr, 3)
    Return Check_Methode_00(KontoNr)
  End Function

  Function Check_Methode_61(KontoNr As String) As KtoResult

    KontoNr = FillKontoNr(KontoNr)

    ' When position 9 is 8, positions 9-10 are moved in front of position 8, so the eighth digit
    ' ends up last; e.g. 1234567880 becomes 1234567808. Otherwise only positions 1-8 are checked.
    If Mid(KontoNr, 9, 1) = "8" Then
      KontoNr = Left(KontoNr, 7) & Mid(KontoNr, 9, 2) & Mid(KontoNr, 8, 1)
    Else
      KontoNr = Left(KontoNr, 8)
    End If
    Return Check_Methode_00(KontoNr)
  End Function

  Function Check_Methode_62(KontoNr As String) As KtoResult
    Dim TempKonto As String
    ' Positions 3-8 of the filled number go to method 00, and positions 9-10 are ignored.
    TempKonto = Left(FillKontoNr(KontoNr), 8)
    KontoNr = Mid(TempKonto, 3)
    Return Check_Methode_00(KontoNr)
  End Function

  Function Check_Methode_63(KontoNr As String) As KtoResult

    Check_Methode_63 = KtoResult.KtoInvalid

    KontoNr = FillKontoNr(KontoNr)
    ' Pruefung in Standard-Methode
    If Left(KontoNr, 1) = "0" Then
      Check_Methode_63 = Check_Methode_00(Mid(KontoNr, 2, 7))
      If Check_Methode_63 <> KtoResult.KtoValid Then
        ' If positions 2-8 fail and the number starts with 000, positions 4-10 are tried instead;
        ' on success _NewKontoNr receives positions 3-10 followed by 00.
        If Left(KontoNr, 3) = "000" Then
          Check_Methode_63 = Check_Methode_00(Mid(KontoNr, 4, 7))
          If Check_Methode_63 = KtoResult.KtoValid Then
            _NewKontoNr = Mid(KontoNr, 3) + "00"
          End If
        End If
      End If
    End If
  End Function

  Function Check_Methode_64(KontoNr As String) As KtoResult
    Dim Checked As Integer
    Dim Erg As Integer
    Dim Wichtung As Integer
    Dim Summe As Integer
    Dim Quersum As Integer
    Dim Gewicht As String
    Dim i As Integer
    Check_Methode_64 = KtoResult.KtoInvalid
    KontoNr = FillKontoNr(KontoNr)

    ' Position 7 is the check digit. Positions 1-6 get weights 9, 10, 5, 8, 4, 2 from the left,
    ' and positions 8-10 are not used.
    Checked = Val(Mid(KontoNr, 7, 1))

    KontoNr = Left(KontoNr, 6)
    Gewicht = "9A5842"	' 6 Zeichen
    '       dann gewichtete Quersumme bilden.
    For i = 1 To 6
      If Mid(Gewicht, i, 1) = "A" Then
        Wichtung = 10
      Else
        Wichtung = Val(Mid(Gewicht, i, 1))
      End If
      Quersum = Val(Mid(KontoNr, i, 1)) * Wichtung
      Summe = Summe + Quersum
    Next i
    Erg = 11 - (Summe Mod 11)
    ' Remainders 0 and 1 give check digit 0; e.g. a sum of 100 leaves 1 and requires 0.
    If (Summe Mod 11 = 1) Or (Summe Mod 11 = 0) Then Erg = 0
    'Prüfe, ob Werte gleich sind
    If Checked = Erg Then
      Check_Methode_64 = KtoResult.KtoValid
    End If

  End Function

  Function Check_Methode_65(KontoNr As String) As KtoResult
    KontoNr = FillKontoNr(KontoNr)
    ' Same reshaping as method 61, but triggered by a 9 at position 9: positions 9-10 are moved in
    ' front of position 8.
    If Mid(KontoNr, 9, 1) = "9" Then
      KontoNr = Left(KontoNr, 7) & Right(KontoNr, 2) & Mid(KontoNr, 8, 1)
    Else
      KontoNr = Left(KontoNr, 8)
    End If
    Return Check_Methode_00(KontoNr)
  End Function

  Function Check_Methode_66(KontoNr As String) As KtoResult
    Dim Checked As Integer
    Dim Erg As Integer
    Dim Gewicht As Integer
    Dim Summe As Integer
    Dim Quersum As Integer
    Check_Methode_66 = KtoResult.KtoInvalid
    KontoNr = FillKontoNr(KontoNr)

    ' A filled number that does not start with 0 stays invalid.
    If Left(KontoNr, 1) = "0" Then
      ' Prüfziffer darf nicht 9 sein.
      If Mid(KontoNr, 2, 1) = "9" Then
        Check_Methode_66 = KtoResult.KtoNoCheck
      Else
        Checked = Val(Right(KontoNr, 1))
        ' Only position 2 and positions 5-9 are summed. Read from the right they get weights 2 to
        ' 7, so position 2 gets 7, while positions 3-4 are skipped.
        KontoNr = Mid(KontoNr, 2, 1) & Mid(KontoNr, 5, 5)
        Gewicht = 2
        While Not (KontoNr = "")
          Quersum = Val(Right(KontoNr, 1)) * Gewicht
          KontoNr = Left(KontoNr, Len(KontoNr) - 1)
          Summe = Summe + Quersum
          Gewicht = Gewicht + 1
        End While
        Erg = 11 - (Summe Mod 11)
        ' Remainder 0 gives 1, remainder 1 gives 0, and any other remainder r gives 11 - r; e.g. a
        ' sum of 34 leaves 1 and requires 0.
        If (Summe Mod 11 = 0) Then Erg = 1
        If (Summe Mod 11 = 1) Then Erg = 0
        ' Prüfe, ob Werte gleich sind
        If Checked = Erg Then
          Check_Methode_66 = KtoResult.KtoValid
        End If
      End If
    End If
  End Function

  Function Check_Methode_67(KontoNr As String) As KtoResult
    ' Positions 1-8 of the filled number go to method 00.
    KontoNr = Left(FillKontoNr(KontoNr), 8)
    Return Check_Methode_00(KontoNr)
  End Function

  Function Check_Methode_68(KontoNr As String) As KtoResult
    Dim tmp As String

    Check_Methode_68 = KtoResult.KtoInvalid

    tmp = KontoNr

    ' Lengths outside 6-10 stay invalid. No FillKontoNr is applied, so the branch follows the
    ' length as given.
    If KontoNr.Length >= 6 And KontoNr.Length <= 10 Then
      If KontoNr.Length = 10 Then
        ' For ten digits, positions 4-10 are checked only if position 4 is 9; otherwise the number
        ' stays invalid.
        KontoNr = Mid(KontoNr, 4)
        If Left(KontoNr, 1) = "9" Then
          Check_Methode_68 = Check_Methode_00(KontoNr)
        End If
      ElseIf KontoNr.Length = 9 And KontoNr >= "400000000" And KontoNr <= "499999999" Then
        'Platin-Konten
        Check_Methode_68 = KtoResult.KtoNoCheck
      Else
        ' Other numbers are first tried whole with method 00. If that fails, nine-digit numbers
        ' drop positions 2-3 and shorter ones drop leading characters until six remain, and method
        ' 00 decides on that shorter form.
        Check_Methode_68 = Check_Methode_00(KontoNr)
        If Check_Methode_68 <> KtoResult.KtoValid Then
          KontoNr = tmp
          If KontoNr.Length = 9 Then
            KontoNr = Left(KontoNr, 1) & Mid(KontoNr, 4)
          Else
            While KontoNr.Length > 6
              KontoNr = Mid(KontoNr, 2)
            End While
          End If
          Check_Methode_68 = Check_Methode_00(KontoNr)
        End If
      End If
    End If
  End Function

  Function Check_Methode_69(KontoNr As String) As KtoResult

    Check_Methode_69 = KtoResult.KtoInvalid
    ' Prüfung in Standard-Methode

    'Geschäftskonto-Kennzeichen „93“ (Abbuchung) 

    If FillKontoNr(KontoNr) >= "9300000000" And FillKontoNr(KontoNr) <= "9399999999" Then
      Check_Methode_69 = KtoResult.KtoNoCheck
    Else
      ' Numbers in the 97 range skip method 28, so the result is still the invalid default and
      ' they go straight to method 27. All others try method 28 on the raw input and fall back to
      ' 27 on the filled number only when that result is invalid.
      If FillKontoNr(KontoNr) < "9700000000" Or FillKontoNr(KontoNr) > "9799999999" Then
        Check_Methode_69 = Check_Methode_28(KontoNr)
        'kein Geschäftskonto
      End If
      If Check_Methode_69 = KtoResult.KtoInvalid Then
        'Geschäftskonto-Kennzeichen „97“ (Einreichung im Scheckverfahren) 
        KontoNr = FillKontoNr(KontoNr)
        Check_Methode_69 = Check_Methode_27(KontoNr)
      End If
    End If

  End Function

  Function Check_Methode_70(KontoNr As String) As KtoResult
    KontoNr = FillKontoNr(KontoNr)
    ' A 5 at position 4, or 69 at positions 4-5, sends only positions 4-10 to method 06; otherwise
    ' the whole filled number goes there.
    If Mid(KontoNr, 4, 1) = "5" _
        Or Mid(KontoNr, 4, 2) = "69" Then KontoNr = Mid(KontoNr, 4)
    Return Check_Methode_06(KontoNr)
  End Function

  Function Check_Methode_71(KontoNr As String) As KtoResult

    Dim Checked As Integer
    Dim Erg As Integer
    Dim Wichtung As Integer
    Dim Summe As Integer
    Dim Quersum As Integer
    Check_Methode_71 = KtoResult.KtoInvalid

    ' Only inputs exactly ten characters long are checked, and all others stay invalid.
    If KontoNr.Length = 10 Then
      Checked = Val(Right(KontoNr, 1))
      ' Positions 2-7 get weights 6 down to 1. Positions 1, 8 and 9 do not count, and position 10
      ' is the check digit.
      Wichtung = 6
      For i As Integer = 2 To 7
        Quersum = Val(Mid(KontoNr, i, 1)) * Wichtung
        Summe = Summe + Quersum
        Wichtung = Wichtung - 1
      Next i

      Erg = 11 - (Summe Mod 11)
      ' Remainder 0 gives 0, remainder 1 gives 1, and otherwise the check digit is 11 minus the
      ' remainder; e.g. a sum of 50 leaves 6 and requires 5.
      If (Summe Mod 11 = 0) Then Erg = 0
      If (Summe Mod 11 = 1) Then Erg = 1
      'Prüfe, ob Werte gleich sind
      If Erg = Checked Then
        Check_Methode_71 = KtoResult.KtoValid
      End If
    End If

  End Function

  Function Check_Methode_72(KontoNr As String) As KtoResult
    Dim tmp As String
    tmp = FillKontoNr(KontoNr)
    ' Positions 4-10 of the filled number go to method 00.
    KontoNr = Mid(tmp, 4)
    Check_Methode_72 = Check_Methode_00(KontoNr)
  End Function

End Class
