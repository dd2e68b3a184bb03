' These are per-bank exception rules that adjust a bank item before its IBAN is derived. Each
' function receives the ten-digit account number by reference and may rewrite it, replace the
' item's _bankCode or _bic, set _checkMethod to "09", or store a finished value in _IBAN directly.
' Several rules first test _bankCode, so their effect depends on the bank code the item holds at
' the time of the call. Each function sets its result to True at the start, except that
' ResolveBankCodeAlias returns False and sets _ErrCode when the bank code is not its target.
Imports System.IntPtr
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates

Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class BlzItem

        ''' <summary>
        ''' Maps four fixed account numbers to replacement numbers and switches the check method to
        ''' "09" for each of them. It does not test _bankCode. Matching is exact string equality, so
        ''' an account must arrive zero-padded to ten digits: "0001111111" matches, but "1111111"
        ''' does not. Any other input leaves KontoNr and _checkMethod unchanged, and the function
        ''' still returns True.
        ''' </summary>
        Private Function MapSpecialAccountNumber(ByRef KontoNr As String) As Boolean
            ' UniCredit Bank - HypoVereinsbank
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.2011
            ' Fall 6.
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012

            MapSpecialAccountNumber = True

            ' The ByRef parameter lets the caller see the rewritten account number. For example,
            ' an input of "0000070000" comes back to the caller as "0018180018".
            Select Case KontoNr
                Case "0001111111"
                    KontoNr = "0020228888"
                    _checkMethod = "09"
                Case "0007777777"
                    KontoNr = "0903286003"
                    _checkMethod = "09"
                Case "0034343434"
                    KontoNr = "1000506517"
                    _checkMethod = "09"
                Case "0000070000"
                    KontoNr = "0018180018"
                    _checkMethod = "09"
            End Select

        End Function

        ''' <summary>
        ''' Sets a complete IBAN for listed account numbers instead of rewriting the account.
        ''' KontoNr is never changed here, and _bankCode is not consulted.
        ''' </summary>
        Private Function LookupIbanByAccount(ByRef KontoNr As String) As Boolean
            ' Sparda--> anderen Bankcode verwenden
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.2011
            ' Fall 7.
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012

            LookupIbanByAccount = True


            ' Keys must be zero-padded ten-digit strings. Distinct accounts can share one result:
            ' "0000030000", "0000300000" and "0003000000" all yield the same _IBAN, as do
            ' "0000222222", "0007777777", "0022222222" and "0222220022".
            Select Case KontoNr
                Case "0000000111"
                    _IBAN = "DE15370501980000001115"
                Case "0000000221"
                    _IBAN = "DE25370501980023002157"
                Case "0000001888"
                    _IBAN = "DE15370501980018882068"
                Case "0000002006"
                    _IBAN = "DE57370501981900668508"
                Case "0000002626"
                    _IBAN = "DE41370501981900730100"
                Case "0000003004"
                    _IBAN = "DE39370501981900637016"
                Case "0000003636"
                    _IBAN = "DE52370501980023002447"
                Case "0000004000"
                    _IBAN = "DE31370501980000004028"
                Case "0000004444"
                    _IBAN = "DE12370501980000017368"
                Case "0000005050"
                    _IBAN = "DE83370501980000073999"
                Case "0000008888"
                    _IBAN = "DE42370501981901335750"
                Case "0000030000"
                    _IBAN = "DE22370501980009992959"
                Case "0000043430"
                    _IBAN = "DE56370501981901693331"
                Case "0000046664"
                    _IBAN = "DE98370501981900399856"
                Case "0000055555"
                    _IBAN = "DE81370501980034407379"
                Case "0000102030"
                    _IBAN = "DE17370501981900480466"
                Case "0000151515"
                    _IBAN = "DE64370501980057762957"
                Case "0000222222"
                    _IBAN = "DE85370501980002222222"
                Case "0000300000"
                    _IBAN = "DE22370501980009992959"
                Case "0000333333"
                    _IBAN = "DE53370501980000033217"
                Case "0000414141"
                    'EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012
                    _IBAN = "DE83370501980000092817"
                Case "0000606060"
                    _IBAN = "DE64370501980000091025"
                Case "0000909090"                           'EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012
                    _IBAN = "DE20370501980000090944"
                Case "0002602024"
                    _IBAN = "DE24370501980005602024"
                Case "0003000000"
                    _IBAN = "DE22370501980009992959"
                Case "0007777777"
                    _IBAN = "DE85370501980002222222"
                Case "0008090100"
                    _IBAN = "DE39370501980000038901"
                Case "0014141414"
                    _IBAN = "DE96370501980043597665"
                Case "0015000023"
                    _IBAN = "DE98370501980015002223"
                Case "0015151515"
                    _IBAN = "DE64370501980057762957"
                Case "0022222222"
                    _IBAN = "DE85370501980002222222"
                Case "0200820082"
                    _IBAN = "DE54370501981901783868"
                Case "0222220022"
                    _IBAN = "DE85370501980002222222"
                ' An unlisted account leaves _IBAN as it was, and the function still returns True.
                Case Else


            End Select

        End Function

        ''' <summary>
        ''' This is the only rule here that can return False. The caller must check the result,
        ''' because on failure _ErrCode is set and no BIC is assigned.
        ''' </summary>
        Private Function ResolveBankCodeAlias(ByRef KontoNr As String) As Boolean
            ' Generali Versicherung
            ' Fall 8

            ResolveBankCodeAlias = True

            ' Nine legacy bank codes collapse onto "50020200". After this step, a code that was
            ' already "50020200" and a remapped one take the same path below.
            Select Case _bankCode
                Case "10020200", "20120200", "25020200", "30020500", "51020000",
                     "55020000", "60120200", "70220200", "86020200"
                    'Generali (alt) --> BHF-BANK
                    _bankCode = "50020200"
            End Select
            ' Example: "10020200" is rewritten to "50020200", so _bic is set and the function
            ' returns True. An unlisted code such as "20050000" passes through unchanged and fails
            ' this test.
            If _bankCode = "50020200" Then
                'EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.2011
                _bic = "BHFBDEFF500"
            Else
                ' The explicit Return False overrides the True assigned at the top. Every other
                ' path keeps True.
                _ErrCode = DtaFile.renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                Return False
            End If

        End Function

        ''' <summary>
        ''' This rule forces the item onto bank code "68351557" with a fixed BIC whatever code it
        ''' arrived with. Only the account prefix rewrite depends on the incoming code.
        ''' </summary>
        Private Function ApplyBankMerger(ByRef KontoNr As String) As Boolean
            ' Solidarbank --> 20% Soli

            ApplyBankMerger = True

            ' Example: bank "68351976" with account "1116123456" becomes "3047" &
            ' Mid("1116123456", 5), which is "3047123456", and the check method changes to "09".
            ' Accounts without the "1116" prefix keep their number.
            If _bankCode = "68351976" And Left(KontoNr, 4) = "1116" Then
                ' Mid with start 5 keeps every character after the four-character prefix, so the
                ' result keeps the input's length.
                KontoNr = "3047" & Mid(KontoNr, 5)
                _checkMethod = "09"
            End If
            ' These two assignments sit outside the If, so they run for every call. The test above
            ' must happen first, because it reads the incoming _bankCode before it is overwritten.
            _bankCode = "68351557"
            _bic = "SOLADES1SFH"

        End Function

        ''' <summary>
        ''' Folds one old bank code into its successor, then sets a fixed IBAN for two accounts of
        ''' that successor.
        ''' </summary>
        Private Function RedirectLegacyBankCode(ByRef KontoNr As String) As Boolean
            ' KarstadtQuelle (MERCEDES BANK AG) alt
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012
            ' Fall 10.
            RedirectLegacyBankCode = True

            ' The remap runs first so that the account check below also applies to items that
            ' arrived with "50050222".
            If _bankCode = "50050222" Then
                _bankCode = "50050201"
            End If

            ' Example: bank "50050222" with account "0000002000" is first remapped to "50050201"
            ' and then receives its _IBAN. An unlisted account keeps the remapped code, and no
            ' IBAN is set.
            If _bankCode = "50050201" Then
                Select Case KontoNr
                    Case "0000002000"
                        _IBAN = "DE42500502010000222000"
                    Case "0000800000"
                        _IBAN = "DE89500502010000180802"
                    Case Else
                End Select
            End If
        End Function

        ''' <summary>
        ''' Rewrites two account numbers regardless of bank code and sets check method "09" for
        ''' them. Unlisted accounts pass through untouched.
        ''' </summary>
        Private Function MapAccountNumberAlias(ByRef KontoNr As String) As Boolean
            ' Union Investment Privat
            ' Fall 11.
            MapAccountNumberAlias = True

            ' "0000047800" only changes its last digit, to "0000047803". The input still has to
            ' match all ten characters exactly.
            Select Case KontoNr
                Case "0000001000"
                    KontoNr = "0008010001"
                    _checkMethod = "09"
                Case "0000047800"
                    KontoNr = "0000047803"
                    _checkMethod = "09"
                Case Else


            End Select
        End Function

        ''' <summary>
        ''' Unconditionally moves the item to bank code "50050000" and takes the BIC from GetBIC for
        ''' that code. The resulting BIC depends on what GetBIC returns for it, unlike
        ''' SetBankByFixedBic, which assigns a literal BIC.
        ''' </summary>
        Private Function SetBankByLookup(ByRef KontoNr As String) As Boolean
            ' Landesbank Berlin
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.201
            ' --> fehlt in der 3.4er Version zu Berlin Hyp ???????
            ' Fall 12.
            SetBankByLookup = True
            _bankCode = "50050000"
            ' _bankCode has just been overwritten, so GetBIC is asked about the new code, not the
            ' incoming one.
            _bic = GetBIC(_bankCode)

        End Function

        ''' <summary>
        ''' Sets the same bank code as SetBankByLookup but hardcodes the BIC, so no lookup is
        ''' involved.
        ''' </summary>
        Private Function SetBankByFixedBic(ByRef KontoNr As String) As Boolean
            ' Landesbank Berlin Girozentrale
            ' fast identisch zu SetBankByLookup
            SetBankByFixedBic = True

            _bankCode = "50050000"
            _bic = "HELADEFFXXX"
        End Function

        ''' <summary>
        ''' Unconditionally sets bank code "30050000" and derives the BIC through GetBIC for that
        ''' code. KontoNr is not used.
        ''' </summary>
        Private Function SetWestBankByLookup(ByRef KontoNr As String) As Boolean
            ' HSH Nordbank  
            'EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.2011
            'Fall 13
            'EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012
            SetWestBankByLookup = True

            _bankCode = "30050000"
            _bic = GetBIC(_bankCode)

        End Function

        ''' <summary>
        ''' Sets the same bank code as SetWestBankByLookup with a literal BIC instead of a lookup.
        ''' Two items run through these two rules end with equal bank codes, but their BICs can
        ''' differ.
        ''' </summary>
        Private Function SetWestBankByFixedBic(ByRef KontoNr As String) As Boolean
            ' Hessische LB
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.2011
            ' Fall 13
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012
            SetWestBankByFixedBic = True

            _bankCode = "30050000"
            _bic = "WELADEDDXXX"

        End Function

        ''' <summary>
        ''' Forces bank code "30060601" and normalizes the BIC. An item whose BIC is already in
        ''' either accepted form keeps it as is, and anything else is replaced.
        ''' </summary>
        Private Function NormalizeBicSuffix(ByRef KontoNr As String) As Boolean
            ' SEB Bank AG
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.2011
            ' Fall 14
            ' EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012
            NormalizeBicSuffix = True


            _bankCode = "30060601"
            Select _bic
                ' This empty branch is intentional. Both the 8-character and the 11-character
                ' forms count as valid, so neither is rewritten, and an 8-character BIC stays 8
                ' characters.
                Case "DAAEDEDD", "DAAEDEDDXXX"

                ' Any other value, including an empty or foreign BIC, becomes the 11-character
                ' form.
                Case Else
                    _bic = "DAAEDEDDXXX"
            End Select

        End Function

        ''' <summary>
        ''' Applies only when the item's bank code is "37060193". Under that code, twelve listed
        ''' accounts are replaced by fixed numbers, and each match also sets check method "09".
        ''' </summary>
        Private Function MapAccountForBank37060193(ByRef KontoNr As String) As Boolean
            ' Allianz --> ALLRIANZ EUROPE LTD. AUSTR BRANCH
            'EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.2, 25.11.2011
            'Fall 15
            'EDIUSE-Verzeichnis-Deutsche_Kreditwirtschaft.pdf, Version 3.4, 17.12.2012

            MapAccountForBank37060193 = True

            ' The bank code guard prevents these mappings from hitting accounts at other banks
            ' that happen to share a number. For example, "0000000556" also appears under bank
            ' "39060180" with a different target.
            If _bankCode = "37060193" Then
                Select Case KontoNr
                    Case "0000000094"
                        KontoNr = "3008888018"
                        _checkMethod = "09"
                    Case "0000000556"
                        KontoNr = "0000101010"
                        _checkMethod = "09"
                    Case "0000000888"
                        KontoNr = "0031870011"
                        _checkMethod = "09"
                    Case "0000004040"
                        KontoNr = "4003600101"
                        _checkMethod = "09"
                    Case "0000005826"
                        KontoNr = "1015826017"
                        _checkMethod = "09"
                    Case "0000025000"
                        KontoNr = "0025000110"
                        _checkMethod = "09"
                    Case "0000393393"
                        KontoNr = "0033013019"
                        _checkMethod = "09"
                    Case "0000444555"
                        KontoNr = "0032230016"
                        _checkMethod = "09"
                    Case "0000603060"
                        KontoNr = "6002919018"
                        _checkMethod = "09"
                    Case "0002120041"
                        KontoNr = "0002130041"
                        _checkMethod = "09"
                    Case "0080868086"
                        KontoNr = "4007375013"
                        _checkMethod = "09"
                    Case "0400569017"
                        KontoNr = "4000569017"
                        _checkMethod = "09"
                End Select
            End If

        End Function

        ''' <summary>
        ''' Applies a single account rewrite, and only for bank "37160087". Both conditions must
        ''' hold: "0000300000" at any other bank is left alone.
        ''' </summary>
        Private Function MapSpecialAccountForBank37160087(ByRef KontoNr As String) As Boolean
            ' SEB Bank Berlin
            ' Fall 16
            MapSpecialAccountForBank37160087 = True

            ' Nested Ifs are used here, so the account is compared only once the bank code has
            ' matched.
            If _bankCode = "37160087" Then
                If KontoNr = "0000300000" Then
                    KontoNr = "0018128012"
                    _checkMethod = "09"
                End If
            End If

        End Function

        ''' <summary>
        ''' Rewrites ten fixed account numbers to replacement numbers and sets check method "09",
        ''' with no bank code test. Both "0000000100" and "0000909090" map to the same target
        ''' "2009090013".
        ''' </summary>
        Private Function RemapAccountForTransfer(ByRef KontoNr As String) As Boolean
            ' BerlinHyp
            RemapAccountForTransfer = True

            ' Some keys here, such as "0000000111", "0000004444" and "0000333333", also appear in
            ' LookupIbanByAccount. Which rule an account receives therefore depends on which
            ' function the caller runs for the item.
            Select Case KontoNr
                Case "0000000100"
                    KontoNr = "2009090013"
                    _checkMethod = "09"
                Case "0000000111"
                    KontoNr = "2111111017"
                    _checkMethod = "09"
                Case "0000000240"
                    KontoNr = "2100240010"
                    _checkMethod = "09"
                Case "0000004004"
                    KontoNr = "2204004016"
                    _checkMethod = "09"
                Case "0000004444"
                    KontoNr = "2044444014"
                    _checkMethod = "09"
                Case "0000006060"
                    KontoNr = "2016060014"
                    _checkMethod = "09"
                Case "0000102030"
                    KontoNr = "1102030016"
                    _checkMethod = "09"
                Case "0000333333"
                    KontoNr = "2033333016"
                    _checkMethod = "09"
                Case "0000909090"
                    KontoNr = "2009090013"
                    _checkMethod = "09"
                Case "0050005000"
                    KontoNr = "5000500013"
                    _checkMethod = "09"
                Case Else

            End Select

        End Function

        ''' <summary>
        ''' Active only for bank "39060180". Under that code, five accounts are replaced and
        ''' switched to check method "09".
        ''' </summary>
        Private Function MapAccountForBank39060180(ByRef KontoNr As String) As Boolean
            ' MoreGate --> Wg. 20% Soli (Soli-Privatbanken)
            MapAccountForBank39060180 = True

            ' Any other bank code skips the whole Select, so KontoNr and _checkMethod stay as they
            ' arrived.
            If _bankCode = "39060180" Then
                Select Case KontoNr
                    Case "0000000556"
                        KontoNr = "0120440110"
                        _checkMethod = "09"
                    ' This key is a full ten-digit number rather than a zero-padded short one. Its
                    ' target "0543543543" is the same digits shifted one place right with a
                    ' leading zero.
                    Case "5435435430"
                        KontoNr = "0543543543"
                        _checkMethod = "09"
                    Case "0000002157"
                        KontoNr = "0121787016"
                        _checkMethod = "09"
                    Case "0000009800"
                        KontoNr = "0120800019"
                        _checkMethod = "09"
                    Case "0000202050"
                        KontoNr = "1221864014"
                        _checkMethod = "09"
                End Select

            End If


        End Function

        ''' <summary>
        ''' Moves three listed bank codes to one successor code with a fixed BIC. Other codes leave
        ''' _bankCode and _bic unchanged, and the function still returns True.
        ''' </summary>
        Private Function ReplaceBankCodeWithSuccessor(ByRef KontoNr As String) As Boolean

            ' VR Bank --> Bank für Sozialwirtschaft 20% Soli (Soli-Kirchlich)

            ReplaceBankCodeWithSuccessor = True
            ' wurde aus 500 000 00 gesichert
            Select Case _bankCode
                ' Example: an item with "70030800" ends up as "50120383" with BIC "DELBDE33XXX".
                ' The account number is never touched by this rule.
                Case "50130100", "50220200", "70030800"
                    _bankCode = "50120383"
                    _bic = "DELBDE33XXX"
            End Select

        End Function

    End Class

End Class
