' Decides whether a bank item's account number may be used for IBAN calculation, and may rewrite
' that number through the ByRef KontoNr. One bank code is rejected at once. Check methods 13 and
' 76 then run clsKtoCheck to validate or convert the number. A fixed account range is rejected for
' a list of bank codes, and the item's BIC may be set at the end. Failures set _ErrCode and return
' False. The method also changes _checkMethod and _bic, so a second call on the same item can take
' a different branch.
Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class BlzItem
        ''' <summary>
        ''' KontoNr is ByRef because methods 13 and 76 may replace it with a shifted or converted
        ''' number. The caller sees that change even when the method later returns False through the
        ''' range check.
        ''' </summary>
        Private Function CheckIban2(ByRef KontoNr As String) As Boolean
            Dim Tmp As clsKtoCheck.KtoResult
            Dim c As Boolean
            Dim Tmp_PseudoBLZCode As Boolean

            ' c holds the result and starts as True, so a check method other than 09, 13 or 76
            ' passes unless the range check below clears it.
            c = True
            Tmp_PseudoBLZCode = False
            ' This code returns before any other step, so _checkMethod, _bic and KontoNr stay
            ' untouched for it.
            If Me._bankCode = "50040033" Then
                'reinster Code - wegen vieler Bankverbindungen
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                Return False
            End If

            ' Only the flag is recorded here. _checkMethod is switched to 09 near the end, so the
            ' branches below still use the item's original method.
            If CheckIBAN_000503_Pseudo(KontoNr) Then Tmp_PseudoBLZCode = True

            If Me._checkMethod = "09" Then
                'Pz kann bleiben
            ElseIf Me._checkMethod = "13" Then
                ' Each branch creates its own clsKtoCheck instance because NewKontoNr is read from
                ' the same instance that ran CheckKonto.
                Dim Kconvert As New clsKtoCheck
                ' c is cleared only to mark that the shifted form has not been accepted yet. The
                ' next block sets it back to True before doing the ordinary check.
                c = False
                ' And binds tighter than Or, so this matches either exactly three leading zeros
                ' then a non-zero digit, or exactly four leading zeros then a non-zero digit. Both
                ' halves are always evaluated.
                If Left(KontoNr, 3) = "000" And Mid(KontoNr, 4, 1) <> "0" Or Left(KontoNr, 4) = "0000" And Mid(KontoNr, 5, 1) <> "0" Then
                    ' The shifted form drops the first two characters and appends "00". For
                    ' example, "0001234567" becomes "0123456700", keeping a ten-character length.
                    If Kconvert.CheckKonto(Me._bankCode, Mid(KontoNr, 3) & "00", Me._checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
                        KontoNr = Mid(KontoNr, 3) & "00"
                        c = True
                    End If
                End If
                ' The number is checked as given only when the shifted form was not tried or was
                ' rejected.
                If c = False Then
                    c = True
                    If Kconvert.CheckKonto(Me._bankCode, KontoNr, Me._checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
                        ' A valid result may still carry a converted number. It replaces KontoNr
                        ' only when NewKontoNr is non-empty.
                        If Kconvert.NewKontoNr.Length > 0 Then KontoNr = Kconvert.NewKontoNr
                    Else
                        ' When the number as given fails, the same leading-zero shift is retried.
                        ' This second try can only succeed if the first one was skipped, because
                        ' it checks the same value.
                        If Left(KontoNr, 3) = "000" And Mid(KontoNr, 4, 1) <> "0" Or Left(KontoNr, 4) = "0000" And Mid(KontoNr, 5, 1) <> "0" Then
                            If Kconvert.CheckKonto(Me._bankCode, Mid(KontoNr, 3) & "00", Me._checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
                                KontoNr = Mid(KontoNr, 3) & "00"
                            Else
                                _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                                c = False
                            End If
                        Else
                            _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                            c = False
                        End If
                    End If
                End If
                Kconvert = Nothing
            ElseIf Me._checkMethod = "76" Then
                Dim Kconvert As New clsKtoCheck
                ' Only KtoValid and KtoNoCheck are handled. Any other result leaves c True and
                ' KontoNr unchanged.
                Tmp = Kconvert.CheckKonto(Me._bankCode, KontoNr, Me._checkMethod)
                Select Case Tmp
                    Case clsKtoCheck.KtoResult.KtoValid
                        If Kconvert.NewKontoNr.Length > 0 Then KontoNr = Kconvert.NewKontoNr
                    Case clsKtoCheck.KtoResult.KtoNoCheck
                        ' KtoNoCheck counts as a failure for this method.
                        _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                        c = False
                End Select
                Kconvert = Nothing
            End If

            Dim Tmp_Konto As Double
            ' Val reads the leading numeric part, so a string with no digits gives 0, which falls
            ' outside the range below. Leading zeros do not matter: "0998000001" gives 998000001.
            Tmp_Konto = Val(KontoNr)
            ' The bounds are inclusive. 998000000 and 999499999 both match, while 999500000 does
            ' not.
            If Tmp_Konto >= 998000000 And Tmp_Konto <= 999499999 Then
                ' Every branch does the same thing. The codes are split across several Case lists,
                ' but any listed bank code with an account in the range fails with
                ' ErrorSEPACalcIBANNoUsage.
                Select Case Me._bankCode
                    Case "10080900",
                                 "25780022",
                                 "42080082",
                                 "54280023",
                                 "65180005",
                                 "79580099"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "12080000",
                                 "25980027",
                                 "42680081",
                                 "54580020",
                                 "65380003",
                                 "80080000"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "13080000",
                                 "26080024",
                                 "43080083",
                                 "54680022",
                                 "66280053",
                                 "81080000"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "14080000",
                                 "26281420",
                                 "44080055",
                                 "55080065",
                                 "66680013",
                                 "82080000"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "15080000",
                                 "26580070",
                                 "44080057",
                                 "57080070",
                                 "67280051",
                                 "83080000"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "16080000",
                                 "26880063",
                                 "44580070",
                                 "58580074",
                                 "69280035",
                                 "84080000"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "17080000",
                                 "26981062",
                                 "45080060",
                                 "59080090",
                                 "70080056",
                                 "85080200"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "18080000",
                                 "28280012",
                                 "46080010",
                                 "60080055",
                                 "70080057",
                                 "86080055"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "20080055",
                                 "29280011",
                                 "47880031",
                                 "60080057",
                                 "70380006",
                                 "86080057"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "20080057",
                                 "30080055",
                                 "49080025",
                                 "60380002",
                                 "71180005",
                                 "87080000"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "21080050",
                                 "30080057",
                                 "50080055",
                                 "60480008",
                                 "72180002"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "21280002",
                                 "31080015",
                                 "50080057",
                                 "61080006",
                                 "73180011"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "21480003",
                                 "32080010",
                                 "50080082",
                                 "61281007",
                                 "73380004"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "21580000",
                                 "33080030",
                                 "50680002",
                                 "61480001",
                                 "73480013"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "22180000",
                                 "34080031",
                                 "50780006",
                                 "62080012",
                                 "74180009"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "22181400",
                                 "34280032",
                                 "50880050",
                                 "62280012",
                                 "74380007"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "22280000",
                                 "36280071",
                                 "51380040",
                                 "63080015",
                                 "75080003"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "24080000",
                                 "36580072",
                                 "52080080",
                                 "64080014",
                                 "76080053"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "24180001",
                                 "40080040",
                                 "53080030",
                                 "64380011",
                                 "79080052"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                    Case "25480021",
                                 "41280043",
                                 "54080021",
                                 "65080009",
                                 "79380051"
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        c = False
                End Select
            End If

            ' This runs whether or not c is True, so a failed check still leaves _checkMethod set
            ' to 09 for later calls.
            If Tmp_PseudoBLZCode = True Then
                Me._checkMethod = "09"
            End If
            If c Then
                ' The BIC is set only on success, when the fourth character of the bank code is
                ' "4" and the code is not one of the four excluded ones. For example, "20040000"
                ' gets the fixed BIC, while "20041111" keeps its existing _bic.
                If Mid(Me._bankCode, 4, 1) = "4" And Me._bankCode <> "20041155" And Me._bankCode <> "20041111" And Me._bankCode <> "20041133" And Me._bankCode <> "20041144" Then
                    Me._bic = "COBADEFFXXX"
                End If
            End If
            ' True means KontoNr, possibly rewritten, may be used. False means _ErrCode explains
            ' why.
            Return c
        End Function
    End Class

End Class
