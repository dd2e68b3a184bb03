' Rewrites account numbers and swaps bank codes before an IBAN is built from a bank code and an
' account number. Each function takes the account number ByRef and may replace it, working through
' the shared fields _bankCode, _bic, _checkMethod, _ErrCode and _IBAN of the enclosing BlzItem. A
' True result lets processing continue with whatever those fields now hold. False means the
' account must not be converted, and _ErrCode says why. Several functions pass accounts whose
' first digit is non-zero to CheckIbanRule3200 and handle only zero-led accounts themselves.
Option Strict Off
Option Explicit On

Partial Public Class DtaFile


    Implements IDisposable


    Partial Public Class BlzItem

        ''' <summary>
        ''' Two-digit check-method code, such as "06" or "09", that a mapping sets when the
        ''' rewritten account must be validated with a method other than the bank's own;
        ''' RemapBlz60651070AndCheckKonto passes it to clsKtoCheck.CheckKonto.
        ''' </summary>
        Private _checkMethod As String


        ''' <summary>
        ''' Other bank codes pass through untouched with True, which is the pattern for every
        ''' bank-specific function here.
        ''' </summary>
        Private Function NormalizeTestAccount70020270(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "70020270" Then

                ' A non-zero first digit means a full ten-digit account, so the general rule 3200
                ' decides and its result is returned as is.
                If Val(Left(KontoNr, 1)) > 0 Then

                    ret = CheckIbanRule3200(KontoNr)

                Else

                    ' The cases are exact ten-character zero-padded strings, so an unpadded input
                    ' like "22222" matches none and is left unchanged with True.
                    Select Case KontoNr

                        Case "0000022222"

                            KontoNr = "5803435253"
                            _checkMethod = "09"

                        Case "0001111111"

                            KontoNr = "0039908140"
                            _checkMethod = "09"

                        Case "0000000094"

                            KontoNr = "0002711931"
                            _checkMethod = "09"

                        Case "0007777777"

                            KontoNr = "5800522694"
                            _checkMethod = "09"

                        Case "0000055555"

                            KontoNr = "5801800000"
                            _checkMethod = "09"

                    End Select

                End If

            End If

            Return ret

        End Function

        Private Function ValidateAccountBlz60020290(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "60020290" Then

                ' Same split as NormalizeTestAccount70020270: accounts with a leading digit go to
                ' rule 3200, zero-led ones are handled here.
                If Val(Left(KontoNr, 1)) > 0 Then

                    ret = CheckIbanRule3200(KontoNr)

                Else

                    ' A zero-led account whose second digit is 8, for example "0800000000", is
                    ' refused before any table lookup.
                    If Mid(KontoNr, 2, 1) = "8" Then

                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        Return False

                    End If

                    ' Zero-led accounts that are not in this table, and whose second digit is not
                    ' 8, stay as they are and return True.
                    Select Case KontoNr

                        Case "0500500500"

                            KontoNr = "4340111112"
                            _checkMethod = "09"

                        Case "0000000502"

                            KontoNr = "4340118001"
                            _checkMethod = "09"

                    End Select


                End If

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Zero-led accounts with "8" in the second place are refused, and only the single listed
        ''' account is rewritten.
        ''' </summary>
        Private Function MapAccountBlz79020076(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "79020076" Then

                If Val(Left(KontoNr, 1)) > 0 Then

                    ret = CheckIbanRule3200(KontoNr)

                Else

                    If Mid(KontoNr, 2, 1) = "8" Then

                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        Return False

                    End If

                    Select Case KontoNr

                        Case "0000009696"

                            KontoNr = "1490196966"
                            _checkMethod = "09"

                    End Select

                End If

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Runs the same steps as MapAccountBlz79020076 with the same bank code, table and result.
        ''' </summary>
        Private Function MapAccountBlz79020076Variant(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "79020076" Then

                If Val(Left(KontoNr, 1)) > 0 Then

                    ret = CheckIbanRule3200(KontoNr)

                Else


                    If Mid(KontoNr, 2, 1) = "8" Then

                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        Return False

                    End If

                    Select Case KontoNr

                        Case "0000009696"

                            KontoNr = "1490196966"
                            _checkMethod = "09"

                    End Select

                End If

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Does not look at the incoming bank code. Most leading-digit patterns move the account to
        ''' bank 21050000 and look up its BIC, and the numeric ranges in the last branch are
        ''' refused. The branches are tried in order, so the first one that matches wins.
        ''' </summary>
        Private Function RemapAccountByLeadingDigits(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            ' Four zeros followed by 1 to 8 is the only pattern that also changes the account.
            ' "0000123456" becomes Mid from position 4, "0123456", with "000" appended, giving
            ' "0123456000".
            If Left(KontoNr, 4) = "0000" And (Val(Mid(KontoNr, 5, 1)) > 0 And Val(Mid(KontoNr, 5, 1)) < 9) Then

                _bankCode = "21050000"

                _bic = GetBIC(_bankCode)

                KontoNr = Mid(KontoNr, 4) & "000"

            Else

                ' From here on, matching patterns keep the account number and change only the bank
                ' code and BIC.
                If Left(KontoNr, 2) = "00" And (Val(Mid(KontoNr, 3, 1)) > 2 And Val(Mid(KontoNr, 3, 1)) < 6) Then

                    _bankCode = "21050000"

                    _bic = GetBIC(_bankCode)

                Else

                    If Left(KontoNr, 1) = "0" And (Val(Mid(KontoNr, 2, 1)) > 0 And Val(Mid(KontoNr, 2, 1)) < 9) Then

                        _bankCode = "21050000"

                        _bic = GetBIC(_bankCode)

                    Else

                        ' Val of the first character: 1 or 3 to 6 qualifies, while 2, 7 and 8 fall
                        ' through to the later tests.
                        If Val(Left(KontoNr, 1)) = 1 Or (Val(Left(KontoNr, 1)) > 2 And Val(Left(KontoNr, 1)) < 7) Then

                            _bankCode = "21050000"

                            _bic = GetBIC(_bankCode)

                        Else

                            If Left(KontoNr, 2) = "70" Or Left(KontoNr, 2) = "85" Or Left(KontoNr, 1) = "9" Then

                                _bankCode = "21050000"

                                _bic = GetBIC(_bankCode)

                            Else

                                ' Val returns a Double, which holds ten-digit values such as
                                ' 8499999999 without overflow. For example, "2500000000" starts
                                ' with 2, matches none of the earlier patterns and lies in
                                ' 2000000000 to 2999999999, so it is refused.
                                Dim c As Double = Val(KontoNr)

                                If (c >= 0 And c <= 99999) Or (c >= 900000 And c <= 29999999) Or (c >= 60000000 And c <= 99999999) Or (c >= 900000000 And c <= 999999999) Or (c >= 2000000000 And c <= 2999999999) Or (c >= 7100000000 And c <= 8499999999) Or (c >= 8600000000 And c <= 8999999999) Then

                                    _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                                    Return False

                                End If

                            End If

                        End If

                    End If

                End If

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Replaces the bank code and sets the BIC literally instead of calling GetBIC; the account
        ''' is not used.
        ''' </summary>
        Private Function RemapBlz20110700(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "20110700" Then

                _bankCode = "30010700"
                _bic = "BOTKDEDXXXX"

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Folds the three listed bank codes into 28590075 with a fixed BIC; other codes are left
        ''' alone.
        ''' </summary>
        Private Function RemapBlzToGenodeF1(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            Select Case _bankCode

                Case "26691213", "28591579", "25090300"

                    _bankCode = "28590075"
                    _bic = "GENODEF1LER"

            End Select

            Return ret

        End Function

        ''' <summary>
        ''' Any of the listed bank codes becomes 28020050, and the BIC is then taken from GetBIC for
        ''' the new code, so the lookup must follow the code change.
        ''' </summary>
        Private Function RemapBlzByHashLookup(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            Select Case _bankCode


                Case "25621327", "26520017", "26521703", "26522319", "26620010", "26621413", "26720028", "28021002", "28021301", "28021504", "28021623", "28021705", "28021906", "28022015", "28022412", "28022511", "28022620", "28022822", "28023224", "28023325", "28220026", "28222208", "28222621", "28320014", "28321816", "28420007", "28421030", "28520009", "28521518", "29121731"

                    _bankCode = "28020050"
                    _bic = GetBIC(_bankCode)

            End Select

            Return ret

        End Function

        ''' <summary>
        ''' If the bank code is 68051310, replaces it with 68052328 and a fixed BIC; the account
        ''' number is kept.
        ''' </summary>
        Private Function RemapBlz68051310Soldas(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "68051310" Then

                _bankCode = "68052328"
                _bic = "SOLADES1STF"

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Same bank-code and BIC replacement as RemapBlz68051310Soldas.
        ''' </summary>
        Private Function RemapBlz68051310Solades(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "68051310" Then

                _bankCode = "68052328"
                _bic = "SOLADES1STF"

            End If

            Return ret

        End Function

        ''' <summary>
        ''' For this bank code, stores one fixed IBAN and BIC no matter which account was given; the
        ''' account number itself is not changed.
        ''' </summary>
        Private Function AssignIbanForBlz62220000(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "62220000" Then

                _IBAN = "DE96500604000000011404"
                _bic = "GENODEFFXXX"

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Keeps only accounts that start with "00" and whose last five digits are 1000 or more.
        ''' Such an account must lie in 50462000 to 50463999 or 50469000 to 50469999, or have "0" as
        ''' its sixth character. "0050462500" passes on the range, while "0012345678" fails because
        ''' its sixth character is "4".
        ''' </summary>
        Private Function ValidateAccountZeroPrefix(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If Left(KontoNr, 2) <> "00" Then

                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                ret = False

            Else

                ' Mid from position 6 is the last five digits of a ten-digit account, so
                ' "0012300999" gives 999 and is refused.
                If Val(Mid(KontoNr, 6)) >= 0 And Val(Mid(KontoNr, 6)) < 1000 Then

                    _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                    ret = False

                Else

                    Dim c As Double = Val(KontoNr)

                    If Not (c >= 50462000 And c <= 50463999) Then

                        If Not (c >= 50469000 And c <= 50469999) Then

                            If Mid(KontoNr, 6, 1) <> "0" Then

                                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                                ret = False

                            End If

                        End If

                    End If


                End If

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Accounts starting "00" get the same checks as ValidateAccountZeroPrefix. Other accounts
        ''' must start with a non-zero digit.
        ''' </summary>
        Private Function ValidateAccountRangeVariant(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If Left(KontoNr, 2) = "00" Then

                If Val(Mid(KontoNr, 6)) >= 0 And Val(Mid(KontoNr, 6)) < 1000 Then

                    _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                    ret = False

                Else

                    Dim c As Double = Val(KontoNr)

                    If Not (c >= 50462000 And c <= 50463999) Then

                        If Not (c >= 50469000 And c <= 50469999) Then

                            If Mid(KontoNr, 6, 1) <> "0" Then

                                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                                ret = False

                            End If

                        End If

                    End If


                End If

            Else

                ' For a non-zero first digit, characters 4 to 10 must form a number from 4400001
                ' to 4499999. For example, "1234400005" gives 4400005 and passes.
                If Left(KontoNr, 1) <> "0" Then

                    Dim c As Double = Val(Mid(KontoNr, 4))

                    If Not (c >= 4400001 And c <= 4499999) Then

                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        ret = False

                    End If

                Else

                    ' A single leading zero followed by a non-zero digit, such as "0123456789",
                    ' fits neither form and is refused.
                    _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                    ret = False

                End If

            End If

            Return ret

        End Function

        ''' <summary>
        ''' The bank code and BIC are replaced first so that the account check runs against 66650085
        ''' with method 06, not against the old code.
        ''' </summary>
        Private Function RemapBlz60651070AndCheckKonto(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "60651070" Then

                _bankCode = "66650085"

                _bic = "PZHSDE66XXX"
                _checkMethod = "06"

                Dim k As New clsKtoCheck

                ' Only a KtoInvalid result stops the conversion; every other result from
                ' CheckKonto lets it continue with True.
                If k.CheckKonto(_bankCode, KontoNr, _checkMethod) = clsKtoCheck.KtoResult.KtoInvalid Then

                    _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                    Return False

                End If

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Rewrites only this one exact account and forces method 09, whatever the bank code; any
        ''' other account returns True unchanged.
        ''' </summary>
        Private Function RemapTestAccount0000000202(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If KontoNr = "0000000202" Then

                KontoNr = "0002282022"
                _checkMethod = "09"

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Sets the BIC for every call without looking at the bank code or the account.
        ''' </summary>
        Private Function AssignBicEssede5(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            _bic = "ESSEDE5FXXX"

            Return ret

        End Function

        ''' <summary>
        ''' Sets the bank code to 31010833 for every call and then takes the BIC from GetBIC for
        ''' that code.
        ''' </summary>
        Private Function RemapBlz31010833(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            _bankCode = "31010833"
            _bic = GetBIC(_bankCode)

            Return ret

        End Function

        ''' <summary>
        ''' Exactly two leading zeros are moved to the end: "0012345678" becomes "1234567800". Three
        ''' or more leading zeros leave the account as it is.
        ''' </summary>
        Private Function PadAccountPrefixZeros(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If Left(KontoNr, 2) = "00" And Left(KontoNr, 3) <> "000" Then

                KontoNr = Mid(KontoNr, 3) & "00"

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Moves the three listed bank codes to 36010200 with a fixed BIC; the account number is
        ''' kept.
        ''' </summary>
        Private Function RemapBlzVonedeGroup(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            Select Case _bankCode

                Case "10120800", "27010200", "60020300"

                    _bankCode = "36010200"
                    _bic = "VONEDE33XXX"

            End Select

            Return ret

        End Function

        Private Function MapAccountBlzGroupNine(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            Select Case _bankCode

                ' For these banks, a "9" in the fifth place moves the first four characters to the
                ' end: "0000912345" becomes "9123450000", checked with method 09.
                Case "30060010", "40060000", "57060000"

                    If Mid(KontoNr, 5, 1) = "9" Then

                        KontoNr = Mid(KontoNr, 5) & Left(KontoNr, 4)
                        _checkMethod = "09"

                    End If

            End Select


            ' This table is checked for every bank code and runs after the swap above, so it
            ' compares against the account number as it stands after any rotation.
            Select Case KontoNr

                Case "0000000036"

                    KontoNr = "0002310113"
                    _checkMethod = "09"

                Case "0000000936"

                    KontoNr = "0002310113"
                    _checkMethod = "09"

                Case "0000000999"

                    KontoNr = "0001310113"
                    _checkMethod = "09"

                Case "0000006060"

                    KontoNr = "0000160602"
                    _checkMethod = "09"

            End Select

            Return ret

        End Function

        ''' <summary>
        ''' For the three listed bank codes, leading digits 92 to 99 select method 09. For example,
        ''' "9312345678" gives 93. The account number is not changed.
        ''' </summary>
        Private Function SetPzForHighAccountRange(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            Select Case _bankCode

                Case "30060010", "40060000", "57060000"

                    If Val(Left(KontoNr, 2)) >= 92 And Val(Left(KontoNr, 2)) <= 99 Then

                        _checkMethod = "09"

                    End If

            End Select

            Return ret

        End Function

        ''' <summary>
        ''' Moves bank 28252760 to 28550000 with a fixed BIC; other codes pass through.
        ''' </summary>
        Private Function RemapBlz28252760(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            Select Case _bankCode

                Case "28252760"

                    _bankCode = "28550000"
                    _bic = "BRLADE21LER"

            End Select

            Return ret

        End Function

        ''' <summary>
        ''' Exact matches on ten-character accounts for any bank code; each listed account gets its
        ''' new number and method 09.
        ''' </summary>
        Private Function MapTestAccountsGroupFive(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            Select Case KontoNr

                Case "0000000333"

                    KontoNr = "7832500881"
                    _checkMethod = "09"

                Case "0000000502"

                    KontoNr = "0001108884"
                    _checkMethod = "09"

                Case "0500500500"

                    KontoNr = "0005005000"
                    _checkMethod = "09"

                Case "0502502502"

                    KontoNr = "0001108884"
                    _checkMethod = "09"

            End Select

            Return ret

        End Function

        ''' <summary>
        ''' Needs a match on both the bank code and the account number. Only a listed pair gets its
        ''' new account and is then moved to bank 60050101. Any other combination is refused with
        ''' ErrorSEPACalcIBANNoUsage.
        ''' </summary>
        Private Function MapAccountExceptionPairs(ByRef KontoNr As String) As Boolean

            Dim ret As Boolean = True

            If _bankCode = "67220020" And KontoNr = "5308810004" Then

                KontoNr = "0002662604"

            Else

                If _bankCode = "67220020" And KontoNr = "5308810000" Then

                    KontoNr = "0002659600"

                Else

                    If _bankCode = "67020020" And KontoNr = "5203145700" Then

                        KontoNr = "7496510994"

                    Else

                        If _bankCode = "69421020" And KontoNr = "6208908100" Then

                            KontoNr = "7481501341"

                        Else

                            If _bankCode = "66620020" And KontoNr = "4840404000" Then

                                KontoNr = "7498502663"

                            Else

                                If _bankCode = "64120030" And KontoNr = "1201200100" Then

                                    KontoNr = "7477501214"

                                Else

                                    If _bankCode = "64020030" And KontoNr = "1408050100" Then

                                        KontoNr = "7469534505"

                                    Else

                                        If _bankCode = "63020130" And KontoNr = "1112156300" Then

                                            KontoNr = "0004475655"

                                        Else

                                            If _bankCode = "62030050" And KontoNr = "7002703200" Then

                                                KontoNr = "7406501175"

                                            Else

                                                If _bankCode = "69220020" And KontoNr = "6402145400" Then

                                                    KontoNr = "7485500252"

                                                Else

                                                    ret = False
                                                    _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage


                                                End If

                                            End If

                                        End If

                                    End If

                                End If


                            End If

                        End If

                    End If

                End If

            End If

            ' ret is still True only when one of the pairs above matched, so the move to the new
            ' bank happens only for listed accounts.
            If ret = True Then

                _bankCode = "60050101"
                _bic = "SOLADEST600"
                _checkMethod = "09"

            End If

            Return ret

        End Function

        ''' <summary>
        ''' Accounts of the old bank codes 55050000, 60020030, 60050000, 66020020, 66050000 and
        ''' 86050000 that the table lists moved to 60050101 (SOLADEST600) under a new account
        ''' number, checked with method 09. Any other account keeps its own bank and gets the
        ''' standard IBAN.
        ''' </summary>
        Private Function CheckIBAN_005300(ByRef KontoNr As String) As Boolean
            Dim NeuKontoNr As String = ""

            ' The bank code and account are joined with "|" into one key, so a single Select Case
            ' matches both at once. The account must be the full ten-character form.
            Select Case _bankCode & "|" & KontoNr
                Case "55050000|0000035000"
                    NeuKontoNr = "7401555913"
                Case "60020030|1003340500"
                    NeuKontoNr = "0002001155"
                Case "60050000|0000003002"
                    NeuKontoNr = "0001367924"
            End Select

            ' An empty NeuKontoNr means no key matched; bank, BIC, account and method then stay as
            ' they were.
            If NeuKontoNr.Length > 0 Then
                KontoNr = NeuKontoNr
                _bankCode = "60050101"
                _bic = "SOLADEST600"
                _checkMethod = "09"
            End If

            ' This rule never refuses an account, so the result is True on every path.
            Return True

        End Function

    End Class


End Class
