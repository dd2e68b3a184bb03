' Checks and rewrites account data held in BlzItem fields under a few bank-specific IBAN rules.
' The validators left-pad the account number to ten characters through ByRef, then test it against
' the current _bankCode. ValidateAccountNumber2 first consults a fixed table of short pseudo
' account numbers, each of which yields a complete _IBAN. A failure records
' ErrorSEPACalcIBANNoUsage in _ErrCode rather than throwing. Two helpers overwrite _bankCode, and
' one also overwrites _bic, so the code a validator tests is whatever was last written there.
Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class BlzItem

        ''' <summary>
        ''' Ignores KontoNr and always returns True. It unconditionally replaces both _bankCode and
        ''' _bic with fixed values, discarding whatever they held.
        ''' </summary>
        Private Function SetBankDefaults(ByRef KontoNr As String) As Boolean
            Dim erg As Boolean = True

            _bankCode = "25410200"
            _bic = "BHWBDE2HXXX"

            Return erg
        End Function

        ''' <summary>
        ''' Maps a short pseudo account number to a fixed full IBAN, stores it in _IBAN and returns
        ''' True on a match. _IBAN is left untouched when nothing matches. KontoNr is ByVal, so
        ''' stripping zeros here does not change the caller's padded copy.
        ''' </summary>
        Private Function CheckIBAN_005600_Pseudo(KontoNr As String) As Boolean
            Dim erg As Boolean = False

            ' Strips leading zeros so that a padded input such as "0000000036" becomes "36" and
            ' matches the table. An all-zero number shrinks to an empty string, which ends the
            ' loop and matches no case.
            While Left$(KontoNr, 1) = "0"
                KontoNr = Mid$(KontoNr, 2)
            End While
            Select Case KontoNr
                Case "36"
                    _IBAN = "DE29380101111010240003"
                    erg = True
                Case "50"
                    _IBAN = "DE55480101111328506100"
                    erg = True
                Case "99"
                    _IBAN = "DE26430101111826063000"
                    erg = True
                Case "110"
                    _IBAN = "DE52250101111015597802"
                    erg = True
                Case "240"
                    _IBAN = "DE13380101111010240000"
                    erg = True
                Case "333"
                    _IBAN = "DE15380101111011296100"
                    erg = True
                Case "555"
                    _IBAN = "DE54100101111600220800"
                    erg = True
                Case "556"
                    _IBAN = "DE42390101111000556100"
                    erg = True
                Case "606"
                    _IBAN = "DE70250101111967153801"
                    erg = True
                Case "700"
                    _IBAN = "DE92265101111070088000"
                    erg = True
                Case "777"
                    _IBAN = "DE72250101111006015200"
                    erg = True
                Case "999"
                    _IBAN = "DE83380101111010240001"
                    erg = True
                Case "1234"
                    _IBAN = "DE91250101111369152400"
                    erg = True
                Case "1313"
                    _IBAN = "DE48570101111017500000"
                    erg = True
                Case "1888"
                    _IBAN = "DE81370101111241113000"
                    erg = True
                Case "1953"
                    _IBAN = "DE30250101111026500901"
                    erg = True
                Case "1998"
                    _IBAN = "DE47670101111547620500"
                    erg = True
                Case "2007"
                    _IBAN = "DE62250101111026500907"
                    erg = True
                Case "4004"
                    _IBAN = "DE45370101111635100100"
                    erg = True
                Case "4444"
                    _IBAN = "DE88670101111304610900"
                    erg = True
                Case "5000"
                    _IBAN = "DE20250101111395676000"
                    erg = True
                Case "5510"
                    _IBAN = "DE96290101111611754300"
                    erg = True
                Case "6060"
                    _IBAN = "DE43500101111000400200"
                    erg = True
                Case "6800"
                    _IBAN = "DE02670101111296401301"
                    erg = True
                Case "55555"
                    _IBAN = "DE13380101111027758200"
                    erg = True
                Case "60000"
                    _IBAN = "DE98500101111005007001"
                    erg = True
                Case "66666"
                    _IBAN = "DE10200101111299807801"
                    erg = True
                Case "102030"
                    _IBAN = "DE59370101111837501600"
                    erg = True
                Case "121212"
                    _IBAN = "DE48700101111249461502"
                    erg = True
                Case "130500"
                    _IBAN = "DE78300101111413482100"
                    erg = True
                Case "202020"
                    _IBAN = "DE24370101111213431002"
                    erg = True
                Case "414141"
                    _IBAN = "DE59380101111010555101"
                    erg = True
                Case "666666"
                    _IBAN = "DE49200101111798758900"
                    erg = True
                Case "5000000"
                    _IBAN = "DE62370101111403124100"
                    erg = True
                Case "500500500"
                    _IBAN = "DE17600101111045720000"
                    erg = True
            End Select


            Return erg
        End Function

        ''' <summary>
        ''' Returns False only when Blz is one of the listed bank codes and the account's first
        ''' character evaluates to zero. Any other bank code passes, and every listed branch applies
        ''' the same test.
        ''' </summary>
        Private Function CheckIBAN_005600_Blz(Blz As String, KontoNr As String) As Boolean
            Dim erg As Boolean = True

            Select Case Blz
                Case "10010111", "39010111"
                    ' Callers pad to ten characters, so a leading zero means the original number
                    ' had fewer than ten digits: "123456" becomes "0000123456" and is rejected.
                    ' Val also yields 0 for an empty string or a non-digit first character, so
                    ' those inputs fail too.
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "13010111", "44010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "20010111", "50010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "21010111", "50510111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "23010111", "51010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "25010111", "51310111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "27010111", "55010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "30010111", "60010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "36010111", "70010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "37010111", "76010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
                Case "38010111", "86010111"
                    If Val(Left$(KontoNr, 1)) = 0 Then erg = False
            End Select

            Return erg
        End Function

        ''' <summary>
        ''' Pads KontoNr in place, so the caller keeps the ten-character form even when False is
        ''' returned.
        ''' </summary>
        Private Function ValidateAccountNumber2(ByRef KontoNr As String) As Boolean
            Dim erg As Boolean = True

            ' Numbers already ten or more characters long are left unchanged, and an empty string
            ' becomes ten zeros.
            While Len(KontoNr) < 10
                KontoNr = "0" & KontoNr
            End While
            ' The pseudo table is checked before the bank-code rule. A listed pseudo number such
            ' as "36" therefore succeeds even though its padded form starts with zero and would
            ' otherwise be rejected. A match also sets _checkMethod to "09".
            If CheckIBAN_005600_Pseudo(KontoNr) = True Then
                _checkMethod = "09"
                Return True
            End If

            ' The rule is looked up with _bankCode, so its value at call time decides whether the
            ' leading-digit test applies at all.
            If CheckIBAN_005600_Blz(_bankCode, KontoNr) = False Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                Return False
            End If

            Return erg
        End Function

        ''' <summary>
        ''' Uses the same padding and bank-code test as ValidateAccountNumber2 but skips the
        ''' pseudo-number lookup. Every number shorter than ten digits under a listed bank code
        ''' fails here.
        ''' </summary>
        Private Function ValidateAccountBlzVariantB(ByRef KontoNr As String) As Boolean
            Dim erg As Boolean = True

            While Len(KontoNr) < 10
                KontoNr = "0" & KontoNr
            End While

            If CheckIBAN_005600_Blz(_bankCode, KontoNr) = False Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                Return False
            End If

            Return erg

        End Function

        ''' <summary>
        ''' Takes the same steps as ValidateAccountBlzVariantB: pad to ten characters, then reject a
        ''' leading zero for the listed bank codes.
        ''' </summary>
        Private Function ValidateAccountBlzVariantC(ByRef KontoNr As String) As Boolean
            Dim erg As Boolean = True

            While Len(KontoNr) < 10
                KontoNr = "0" & KontoNr
            End While

            If CheckIBAN_005600_Blz(_bankCode, KontoNr) = False Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                Return False
            End If

            Return erg

        End Function

        ''' <summary>
        ''' Takes the same steps as ValidateAccountBlzVariantB and C. KontoNr is padded in place
        ''' whether or not the check passes.
        ''' </summary>
        Private Function ValidateAccountBlzVariantD(ByRef KontoNr As String) As Boolean
            Dim erg As Boolean = True

            While Len(KontoNr) < 10
                KontoNr = "0" & KontoNr
            End While

            If CheckIBAN_005600_Blz(_bankCode, KontoNr) = False Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                Return False
            End If

            Return erg

        End Function

        ''' <summary>
        ''' Ignores KontoNr and always returns True. Its only effect is replacing one specific bank
        ''' code in _bankCode with another, leaving every other code as is, which changes what any
        ''' later CheckIBAN_005600_Blz call on _bankCode tests.
        ''' </summary>
        Private Function ReplaceLegacyBlz(ByRef KontoNr As String) As Boolean
            Dim erg As Boolean = True

            If _bankCode = "50810900" Then
                _bankCode = "66010200"
            End If

            Return erg
        End Function

    End Class
End Class
