' Computes a German IBAN for a bank-code item from an account number. CalcIBAN checks the licence
' and the item, swaps in a successor bank code where the rule allows, cleans and pads the account
' number and runs the check-digit test. It then hands the account number by reference to
' CheckIBANRegel, whose rule handler may rewrite it, set the IBAN directly or reject it. If no
' IBAN was set and no blocking error was left, the ISO 7064 mod-97 check digits are computed over
' bank code plus account. The shared fields _IBAN and _ErrCode carry the outcome between these
' steps.
Imports System.Text
Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class BlzItem


        ''' <summary>
        ''' Dispatches on the item's six-character IBAN rule code; related variants share one
        ''' handler. KontoNr is ByRef so the handler's rewritten account number flows back into
        ''' CalcIBAN's calculation. An unknown or empty rule returns True, meaning the standard
        ''' calculation runs unchanged.
        ''' </summary>
        Private Function CheckIBANRegel(ByRef KontoNr As String) As Boolean

            Select Case _IBANRegel
                Case "000100" : Return RejectAllAccounts(KontoNr)
                Case "000200" : Return RejectReservedAccountRange(KontoNr)
                Case "000300" : Return RejectTestAccount(KontoNr)
                Case "000400" : Return ReplaceKnownAccount(KontoNr)
                Case "000500", "000501", "000502", "000503" : Return CheckIban2(KontoNr)
                Case "000600" : Return MapSpecialAccountNumber(KontoNr)
                Case "000700" : Return LookupIbanByAccount(KontoNr)
                Case "000800" : Return ResolveBankCodeAlias(KontoNr)
                Case "000900" : Return ApplyBankMerger(KontoNr)
                Case "001000", "001001" : Return RedirectLegacyBankCode(KontoNr)
                Case "001100" : Return MapAccountNumberAlias(KontoNr)
                Case "001200", "001201" : Return SetBankByFixedBic(KontoNr)
                Case "001300", "001301" : Return SetWestBankByFixedBic(KontoNr)
                Case "001400" : Return NormalizeBicSuffix(KontoNr)
                Case "001500", "001501" : Return MapAccountForBank37060193(KontoNr)
                Case "001600" : Return MapSpecialAccountForBank37160087(KontoNr)
                Case "001700" : Return RemapAccountForTransfer(KontoNr)
                Case "001800" : Return MapAccountForBank39060180(KontoNr)
                Case "001900" : Return ReplaceBankCodeWithSuccessor(KontoNr)
                Case "002000", "002001", "002002" : Return CheckAccountNumberGeneralStrict(KontoNr)
                Case "002100", "002101" : Return ValidateNbagAccountLength(KontoNr)
                Case "002200" : Return NormalizeTestAccountBank43060967(KontoNr)
                Case "002300" : Return NormalizeTestAccountBank26590025(KontoNr)
                Case "002400" : Return MapAccountsBank36060295(KontoNr)
                Case "002500" : Return ApplyBicForBank60050101(KontoNr)
                Case "002600" : Return ApplyCheckPzBank35060190(KontoNr)
                Case "002700" : Return ApplyCheckPzBank32060362(KontoNr)
                Case "002800" : Return MapBankCode25050299(KontoNr)
                Case "002900" : Return NormalizeAccountPrefix(KontoNr)
                Case "003000" : Return ValidateAccountNumber(KontoNr)
                Case "003100", "003101" : Return CheckIbanRule3101(KontoNr)
                Case "003200" : Return CheckIbanRule3200(KontoNr)
                Case "003300", "003301" : Return NormalizeTestAccount70020270(KontoNr)
                Case "003400" : Return ValidateAccountBlz60020290(KontoNr)
                Case "003500", "003501" : Return MapAccountBlz79020076Variant(KontoNr)
                Case "003600" : Return RemapAccountByLeadingDigits(KontoNr)
                Case "003700" : Return RemapBlz20110700(KontoNr)
                Case "003800" : Return RemapBlzToGenodeF1(KontoNr)
                Case "003900" : Return RemapBlzByHashLookup(KontoNr)
                Case "004000", "004001" : Return RemapBlz68051310Solades(KontoNr)
                Case "004100" : Return AssignIbanForBlz62220000(KontoNr)
                Case "004200", "004201" : Return ValidateAccountRangeVariant(KontoNr)
                Case "004300", "004301" : Return RemapBlz60651070AndCheckKonto(KontoNr)
                Case "004400" : Return RemapTestAccount0000000202(KontoNr)
                Case "004500", "004501" : Return AssignBicEssede5(KontoNr)
                Case "004600" : Return RemapBlz31010833(KontoNr)
                Case "004700" : Return PadAccountPrefixZeros(KontoNr)
                Case "004800" : Return RemapBlzVonedeGroup(KontoNr)
                Case "004900", "004901" : Return SetPzForHighAccountRange(KontoNr)
                Case "005000" : Return RemapBlz28252760(KontoNr)
                Case "005100" : Return MapTestAccountsGroupFive(KontoNr)
                Case "005200" : Return MapAccountExceptionPairs(KontoNr)
                Case "005300" : Return CheckIBAN_005300(KontoNr)
                Case "005400", "005401" : Return NormalizeAccountNumber(KontoNr)
                Case "005500" : Return SetBankDefaults(KontoNr)
                Case "005600" : Return ValidateAccountNumber2(KontoNr)
                Case "005700" : Return ReplaceLegacyBlz(KontoNr)
                ' Unlisted rules impose no special handling.
                Case Else : Return True
            End Select

        End Function


        ''' <summary>
        ''' Berechnet die IBAN einer deutschen Bankverbindung (SEPA).
        ''' </summary>
        ''' <param name="KontoNr">Kontonummer</param>
        ''' <returns>True oder False.</returns>
        Public Function CalcIBAN(ByVal KontoNr As String) As Boolean

            ' Check-digit outcome, kept so a rule handler can run before deciding whether a wrong
            ' check digit is fatal.
            Dim Result As clsKtoCheck.KtoResult
            Dim format As String
            Dim checkbyte As Integer

            ' Cleared first so IBAN never shows a previous call's value on an early exit.
            _IBAN = ""

            ' The demo version only shows a message and carries on; the two checks below stop the
            ' calculation.
            If IsDemoVersion = True Then ShowLicenseMsg()
            If NoLicense = True Then _ErrCode = renvefenDTAErrCode.ErrorLicense : Return False
            If IsProVersion = False Then _ErrCode = renvefenDTAErrCode.ErrorLicenseVersion : Return False

            'EXIT
            If _IsValid = False Then
                ' An item already marked invalid keeps its own error code, falling back to
                ' BlzNotFound only if none was recorded.
                If _ErrCode = renvefenDTAErrCode.ErrorNone Then _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
                Return False
            End If

            ' An error left by an earlier call on this item is not this account's.
            _ErrCode = renvefenDTAErrCode.ErrorNone

            ' bei Nachfolge-BLZ richtigen Wert eintragen, nicht anwenden bei 31er-Version!
            If (String.IsNullOrEmpty(_NachfolgeBlz) = False AndAlso _
                (_NachfolgeBlz <> "00000000")) And _
                Left(_IBANRegel, 4) <> "0001" Then

                ' Rules 0009, 0031, 0040 and 0050 keep the original bank code; all other rules
                ' take the successor. "0001" is already excluded by the condition above.
                Select Case Left(_IBANRegel, 4)
                    Case "0009", "0031", "0040", "0050"
                    Case Else
                        ' Changes the item's bank code permanently, so later calls and the IBAN
                        ' use the successor.
                        Me.BankCode = _NachfolgeBlz
                End Select

            End If

            ' Non-digits are stripped before the length check, so "12-34" counts as 4 digits.
            KontoNr = modBasic.MakeNumeric(KontoNr)

            ' Accepts 2 to 10 digits; shorter or longer input fails before any rule runs.
            If KontoNr.Length < 2 Or KontoNr.Length > 10 Then
                'EXIT
                _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                Return False
            Else
                ' Brought to exactly 10 characters with "0", as the check-digit test and the rule
                ' handlers expect.
                KontoNr = modBasic.FillString(KontoNr, 10, "0", Ausrichtung.Rechts)
            End If

            Dim _TempKtoCheck As New clsKtoCheck
            ' The error is recorded but not returned yet, because the rule handler may still
            ' supply an IBAN or clear the case.
            Result = _TempKtoCheck.CheckKonto(_bankCode, KontoNr, _checkMethod)
            If Result = clsKtoCheck.KtoResult.KtoInvalid Then
                ' Pruefziffer falsch
                _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
            End If

            ' Cleared again so that only an IBAN set by the rule handler below counts as a result.
            _IBAN = ""
            If CheckIBANRegel(KontoNr) = False Then
                ' A rejected account with a bad check digit reports KtoInvalid rather than
                ' whatever the handler left.
                If Result = clsKtoCheck.KtoResult.KtoInvalid Then
                    ' Pruefziffer falsch
                    _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                End If
                'EXIT
                Return False
            End If

            ' Unless the handler left a warning, a bad check digit becomes an error, except for
            ' check method "09", which is reset to no error.
            If _ErrCode <> renvefenDTAErrCode.ErrorSEPACalcIBANWarning Then
                If Result = clsKtoCheck.KtoResult.KtoInvalid Then
                    If _checkMethod = "09" Then
                        _ErrCode = renvefenDTAErrCode.ErrorNone
                    Else
                        ' Pruefziffer falsch
                        _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                    End If
                End If
            End If

            ' IBAN ausgelesen!
            If Len(_IBAN) > 0 Then
                ' An IBAN set directly by the rule handler wins over any earlier check-digit
                ' error.
                _ErrCode = renvefenDTAErrCode.ErrorNone
                CalcIBAN = True
                'EXIT
                Exit Function
            Else
                ' Without an IBAN, any error other than the warning ends the call; the warning
                ' lets the standard calculation run.
                If _ErrCode <> renvefenDTAErrCode.ErrorNone Then
                    If _ErrCode <> renvefenDTAErrCode.ErrorSEPACalcIBANWarning Then
                        CalcIBAN = False
                        'EXIT
                        Exit Function
                    End If
                End If

            End If

            ' Kontonummer auf 10 Stellen bringen
            If KontoNr.Length <> 10 Then KontoNr = modBasic.FillString(KontoNr, 10, "0", Ausrichtung.Rechts)

            ' IBAN ermitteln
            format = _bankCode & KontoNr & "DE00"
            ' Buchstaben ersetzen
            For A As Integer = Asc("A") To Asc("Z")
                ' Each letter becomes its two-digit value (A=65-64+9=10, D=13, E=14), so "DE00"
                ' turns into "131400".
                format = format.Replace(Chr(A), A - 64 + 9)
            Next A

            ' The remainder is taken over the long digit string. For example, bank code 37040044
            ' and account 0532013000 give "370400440532013000131400", whose remainder is 9.
            checkbyte = modBasic.ModuloBig(format, 97)

            If checkbyte >= 0 Then
                ' Check digits are 98 minus the remainder, always written as two digits. For the
                ' example, 98-9=89 gives DE89370400440532013000.
                _IBAN = "DE" & (98 - checkbyte).ToString("00") & _bankCode & KontoNr
                Return True
            End If

            ' A negative remainder is treated as a failed calculation.
            _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBAN
            Return False

        End Function

        ''' <summary>
        ''' Datensatz korrekt.
        ''' </summary>
        Public ReadOnly Property IsValid As Boolean
            Get
                ' Set outside CalcIBAN; CalcIBAN refuses to calculate when it is False.
                Return _IsValid
            End Get
        End Property

        ''' <summary>
        ''' Korrekturcode.
        ''' </summary>
        Public ReadOnly Property ErrCode As renvefenDTAErrCode
            Get
                ' Reflects the last CalcIBAN call, including warnings that still produced an IBAN.
                Return _ErrCode
            End Get
        End Property

        ''' <summary>
        ''' Bankname zu dieser BLZ.
        ''' </summary>
        Public ReadOnly Property Name() As String
            Get
                Return _Name
            End Get
        End Property

        ''' <summary>
        ''' Pr&#252;fziffer f&#252;r die Bankverbindung.
        ''' </summary>
        Public ReadOnly Property Pz() As String
            Get
                ' Holds the check-method code that CalcIBAN passes to the account check; method
                ' "09" makes a bad check digit non-fatal.
                Return _checkMethod
            End Get
        End Property

        ''' <summary>
        ''' Zugew. Institut.
        ''' </summary>
        Public ReadOnly Property Institut() As String
            Get
                Return _Institut
            End Get
        End Property

        ''' <summary>
        ''' Bank-Postleitzahl.
        ''' </summary>
        Public ReadOnly Property Plz() As String
            Get
                Return _Plz
            End Get
        End Property

        ''' <summary>
        ''' Bank-Ort.
        ''' </summary>
        Public ReadOnly Property Ort() As String
            Get
                Return _Ort
            End Get
        End Property

        ''' <summary>
        ''' BIC-Nummer.
        ''' </summary>
        Public ReadOnly Property BIC() As String
            Get
                Return _bic
            End Get
        End Property

        ''' <summary>
        ''' Beim letzten CalcIBAN ermittelte IBAN.
        ''' </summary>
        Public ReadOnly Property IBAN() As String
            Get
                ' Empty after any failed or rejected CalcIBAN call, because each call clears it
                ' first.
                Return _IBAN
            End Get
        End Property

        ''' <summary>
        ''' Der Datensatz soll gel&#246;scht werden.
        ''' </summary>
        Private ReadOnly Property LoeschKz As Boolean
            Get
                Return _LoeschKz
            End Get
        End Property

        ''' <summary>
        ''' BLZ an Stelle der neuen BLZ verwenden!
        ''' </summary>
        Private ReadOnly Property NachfolgeBlz() As String
            Get
                ' An empty value or "00000000" means no successor; CalcIBAN reads the field
                ' directly.
                Return _NachfolgeBlz
            End Get
        End Property

    End Class
    Partial Public Class SEPA

        ''' <summary>
        ''' Declared without an instance, so these lists are Nothing until assigned.
        ''' </summary>
        Private _paymentInfoIds As List(Of String)
        Private _creditorIds As List(Of String)

    End Class


End Class
