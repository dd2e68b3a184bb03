' Validates payment identifiers: IBANs, SEPA creditor identifiers, credit card numbers and
' IBAN/BIC pairs, and formats bank codes. Each public check returns a Boolean and leaves a reason
' in _ErrCode, which is read through ErrCode. Every check except FormatBlz tests the licence
' first, and some also require IsProVersion. IBANIsValid combines SetIBAN, a BlzItem lookup and
' the same account test as CheckKontoNr, and reports the BIC it expected through ExpectedBIC.
Partial Public Class DtaFile

#Region "Fachliche Properties & Methoden"
    Public Function CheckIBAN(ByVal IBAN As String) As Boolean
        If NoLicense Then
            _ErrCode = renvefenDTAErrCode.ErrorLicense
            Return False
        End If

        ' SetIBAN returns the normalised IBAN, or "" when the syntax, length or checksum fails. An
        ' invalid IBAN leaves _ErrCode unchanged, so the Boolean is the only result.
        IBAN = SetIBAN(IBAN)
        If IBAN.Length = 0 Then
            Return False
        End If

        Return True
    End Function

    Public Function CheckCdtrId(ByVal CdtrId As String) As Boolean
        Dim i As Integer

        If Not IsProVersion Then
            _ErrCode = renvefenDTAErrCode.ErrorLicenseVersion
            Return False
        End If

        _ErrCode = renvefenDTAErrCode.ErrorNone

        If NoLicense Then
            _ErrCode = renvefenDTAErrCode.ErrorLicense
            Return False
        End If

        ' Requires at least ten characters, with the first two in the code range 64 to 90 ("@" or
        ' A to Z). Lower-case letters are rejected because nothing is upper-cased.
        If CdtrId.Length < 10 Then Return False
        If Asc(CdtrId.Substring(0, 1)) < 64 OrElse Asc(CdtrId.Substring(0, 1)) > 90 OrElse Asc(CdtrId.Substring(1, 1)) < 64 OrElse Asc(CdtrId.Substring(1, 1)) > 90 Then Return False

        ' Puts the country code and check digits after everything from character 8 on, so
        ' characters 5 to 7 are left out of the checksum. For example, "DE12ABC345" becomes
        ' "345DE12".
        CdtrId = Mid(CdtrId, 8) & Mid(CdtrId, 1, 4)

        For i = 65 To 90
            ' Each letter A to Z becomes 10 to 35 (i - 64 + 9), so "345DE12" turns into
            ' "345131412". The identifier passes when that number modulo 97 is 1.
            CdtrId = CdtrId.Replace(Chr(i), i - 64 + 9)
        Next

        Return ModuloBig(CdtrId, 97) = 1
    End Function

    Public Function CheckCreditCard(ByVal CardType As renvefenDTACreditCard, ByVal CardNo As String) As Boolean
        Dim LenOK As Boolean
        Dim LenArray() As Integer
        Dim FirstOK As Boolean
        Dim FirstDigits() As String
        Dim i As Integer
        Dim Check As Integer
        Dim Calc As Integer
        Dim j As Integer

        If Not IsProVersion Then
            _ErrCode = renvefenDTAErrCode.ErrorLicenseVersion
            Return False
        End If

        _ErrCode = renvefenDTAErrCode.ErrorNone

        If NoLicense Then
            _ErrCode = renvefenDTAErrCode.ErrorLicense
            Return False
        End If

        CardNo = MakeNumeric(CardNo)
        ' Val = 0 also rejects a number made only of zeros.
        If CardNo.Length = 0 OrElse Val(CardNo) = 0 Then
            _ErrCode = renvefenDTAErrCode.ErrorCCDigitCount
            Return False
        End If

        Select Case CardType
            Case renvefenDTACreditCard.EuroMasterCard
                LenArray = {16}
                FirstDigits = {"51", "52", "53", "54", "55"}
            Case renvefenDTACreditCard.VisaCard
                LenArray = {13, 16}
                FirstDigits = {"4"}
            Case renvefenDTACreditCard.AmericanExpress
                LenArray = {15}
                FirstDigits = {"34", "37"}
            Case renvefenDTACreditCard.DinersClub, renvefenDTACreditCard.CarteBlanche
                LenArray = {14}
                FirstDigits = {"300", "301", "302", "303", "304", "305", "36", "38"}
            Case renvefenDTACreditCard.Discover
                LenArray = {16}
                FirstDigits = {"6011"}
            Case renvefenDTACreditCard.Enroute
                LenArray = {15}
                FirstDigits = {"2014", "2149"}
            Case renvefenDTACreditCard.JCB
                LenArray = {15, 16}
                FirstDigits = {"3", "2131", "1800"}
            Case Else
                ' Card types without a length and prefix table get only the Luhn test.
                If Not CheckLuhn(CardNo) Then
                    _ErrCode = renvefenDTAErrCode.ErrorCCInvalid
                    Return False
                End If
                Return True
        End Select

        LenOK = False
        For i = 0 To LenArray.Length - 1
            If CardNo.Length = LenArray(i) Then LenOK = True : Exit For
        Next

        If Not LenOK Then
            _ErrCode = renvefenDTAErrCode.ErrorCCDigitCount
            Return False
        End If

        FirstOK = False
        For i = 0 To FirstDigits.Length - 1
            ' A match on any one prefix is enough; for example, a JCB number only needs to start
            ' with 3.
            If CardNo.StartsWith(FirstDigits(i)) Then FirstOK = True : Exit For
        Next

        If Not FirstOK Then
            _ErrCode = renvefenDTAErrCode.ErrorCCFirstDigits
            Return False
        End If

        ' Algorithmus Luhn/Mod10

        Check = 0
        ' Walks the digits from the right, with i = 1 as the last digit, and doubles every second
        ' one. Adding j Mod 10, plus 1 when j > 9, gives the digit sum of the doubled value: a 7
        ' doubles to 14 and adds 5.
        For i = 1 To CardNo.Length
            Calc = Val(Mid(CardNo, CardNo.Length - i + 1, 1))
            If i Mod 2 = 0 Then
                j = 2 * Calc
                Check += j Mod 10
                If j > 9 Then Check += 1
            Else : Check += Calc
            End If
        Next

        If Check Mod 10 <> 0 Then
            _ErrCode = renvefenDTAErrCode.ErrorCCInvalid
            Return False
        End If

        Return True
    End Function

    Public Function IBANIsValid(ByVal IBAN As String, ByVal BIC As String) As Boolean
        Dim Item As BlzItem
        Dim s() As String
        Dim KtoCheck As clsKtoCheck
        Dim r As clsKtoCheck.KtoResult
        Dim b As Boolean = True

        _ErrCode = renvefenDTAErrCode.ErrorNone
        ' ExpectedBIC is cleared on every call and filled only when a German IBAN's BIC does not
        ' match.
        _ExpectedBIC = ""

        If NoLicense Then
            _ErrCode = renvefenDTAErrCode.ErrorLicense
            Return False
        End If

        IBAN = SetIBAN(IBAN)
        If IBAN.Length = 0 Then
            _ErrCode = renvefenDTAErrCode.ErrorSEPABadIBAN
            Return False
        End If

        ' The bank-code lookup runs only for German IBANs under the Pro version. Any other IBAN
        ' that passes SetIBAN is accepted as long as the BIC has 8 or 11 characters.
        If IBAN.Substring(0, 2) = "DE" And IsProVersion Then

            ' After SetIBAN a German IBAN has exactly 22 characters. The bank code is characters 5
            ' to 12 and the account number is characters 13 to 22.
            Dim ibBlz As String = IBAN.Substring(4, 8)
            Dim ibKto As String = IBAN.Substring(12, 10)

            Item = New BlzItem(ibBlz)
            If Item.IsValid Then

                If Item.CalcIBAN(ibKto) Then
                    ' An eight-character BIC also matches a stored BIC that is the same code
                    ' followed by "XXX"; for example, "ABCDEFGH" is accepted against
                    ' "ABCDEFGHXXX". When CalcIBAN returns False, no BIC comparison happens.
                    If Item.BIC <> BIC.ToUpper And Item.BIC <> (BIC & "XXX").ToUpper Then
                        _ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
                        _ExpectedBIC = Item.BIC
                        Return False
                    End If
                End If

                ' Unlike in CheckKontoNr, this lookup is outside any Try, so an exception here
                ' reaches the caller.
                s = My.Resources.ResourceManager.GetString("DE" & ibBlz).Split(New Char() {"|"c})

                ibKto = MakeNumeric(ibKto)
                If Len(ibKto) <= 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                    b = False
                Else
                    KtoCheck = New clsKtoCheck()
                    r = KtoCheck.CheckKonto(ibBlz, ibKto, s(1))

                    Select Case r
                        Case clsKtoCheck.KtoResult.KtoNoCheck
                            _ErrCode = renvefenDTAErrCode.ErrorKtoNoCheck
                            b = True
                        Case clsKtoCheck.KtoResult.KtoInvalid
                            _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                            b = False
                        Case Else
                            b = True
                    End Select
                End If
            Else
                ' An unknown bank code is reported as a bad BIC.
                _ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
                b = False
            End If

            Item = Nothing

        ElseIf BIC.Length <> 8 And BIC.Length <> 11 Then
            _ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
            b = False
        End If

        Return b

    End Function

    ''' <summary>
    ''' Can hold a reason even when the check returned True, such as ErrorKtoNoCheck.
    ''' </summary>
    Public ReadOnly Property ErrCode() As renvefenDTAErrCode
        Get
            Return _ErrCode
        End Get
    End Property

    Private _ExpectedBIC As String = ""
    Public ReadOnly Property ExpectedBIC() As String
        Get
            Return _ExpectedBIC
        End Get
    End Property

    Public Shared Function FormatBlz(ByVal Blz As String) As String
        Blz = MakeNumeric(Blz)
        ' "12345678" becomes "123 456 78". Input of any other length is returned after MakeNumeric
        ' only.
        If Blz.Length = 8 Then Blz = Blz.Substring(0, 3) & " " & Blz.Substring(3, 3) & " " & Blz.Substring(6, 2)

        Return Blz
    End Function
#End Region
End Class
