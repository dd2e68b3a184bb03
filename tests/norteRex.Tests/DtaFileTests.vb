''' <summary>
''' Checks DtaFile's bank-data checks: each test takes an instance from TrialBox.Demo, calls one
''' check and asserts the Boolean result together with the ErrCode that call leaves, which the next
''' call replaces. The licence tests show three things: the "DEMO" key raises the trial box, a
''' rejected key fails the checks with ErrorLicense, and a keyless instance fails the same way when
''' NoKeyProbe runs it in a second application domain.
''' </summary>
Public Class DtaFileTests

    <Fact>
    Public Sub BlzExistsLooksUpTheBankData()
        Dim Dta = TrialBox.Demo()
        ' Spaces in the bank code are accepted, so FormatBlz output can be passed back in.
        Assert.True(Dta.BlzExists("370 400 44"))
        Assert.Equal(renvefenDTAErrCode.ErrorNone, Dta.ErrCode)
        Assert.False(Dta.BlzExists("99999999"))
        Assert.Equal(renvefenDTAErrCode.ErrorBlzNotFound, Dta.ErrCode)
        ' Seven digits give ErrorBlzLen, not ErrorBlzNotFound, so the length is judged before the
        ' lookup.
        Assert.False(Dta.BlzExists("3704004"))
        Assert.Equal(renvefenDTAErrCode.ErrorBlzLen, Dta.ErrCode)
        Assert.Equal("05.12.2026", Dta.BlzFileDate)
    End Sub

    <Fact>
    Public Sub CheckKontoNrOfUnknownBank()
        Dim Dta = TrialBox.Demo()
        ' An unknown bank reports the bank-code error even with an account number that the licence
        ' test accepts for a known bank.
        Assert.False(Dta.CheckKontoNr("99999999", "1234567897"))
        Assert.Equal(renvefenDTAErrCode.ErrorBlzNotFound, Dta.ErrCode)
        Assert.False(Dta.CheckKontoNr("50010517", "7"))
        Assert.Equal(renvefenDTAErrCode.ErrorKtoInvalid, Dta.ErrCode)
    End Sub

    <Theory>
    <InlineData("DE89 3704 0044 0532 0130 00", True)>
    <InlineData("de89370400440532013000", True)>
    <InlineData("DE88370400440532013000", False)>
    <InlineData("DE8937040044053201300", False)>
    Public Sub CheckIBANTestsLengthAndChecksum(IBAN As String, Valid As Boolean)
        ' Spaces and lower case pass, while check digits 88 instead of 89 fail, and so do 21
        ' characters instead of 22.
        Assert.Equal(Valid, TrialBox.Demo().CheckIBAN(IBAN))
    End Sub

    <Theory>
    <InlineData("DE98ZZZ09999999999", True)>
    <InlineData("DE99ZZZ09999999999", False)>
    <InlineData("DE98ZZZ", False)>
    Public Sub CheckCdtrIdTestsTheChecksum(CdtrId As String, Valid As Boolean)
        Assert.Equal(Valid, TrialBox.Demo().CheckCdtrId(CdtrId))
    End Sub

    <Theory>
    <InlineData(renvefenDTACreditCard.VisaCard, "4111 1111 1111 1111", renvefenDTAErrCode.ErrorNone)>
    <InlineData(renvefenDTACreditCard.VisaCard, "4111111111111112", renvefenDTAErrCode.ErrorCCInvalid)>
    <InlineData(renvefenDTACreditCard.VisaCard, "41111111111111", renvefenDTAErrCode.ErrorCCDigitCount)>
    <InlineData(renvefenDTACreditCard.EuroMasterCard, "4111111111111111", renvefenDTAErrCode.ErrorCCFirstDigits)>
    <InlineData(renvefenDTACreditCard.Other, "79927398713", renvefenDTAErrCode.ErrorNone)>
    <InlineData(renvefenDTACreditCard.Other, "79927398710", renvefenDTAErrCode.ErrorCCInvalid)>
    Public Sub CheckCreditCardTestsLengthPrefixAndLuhn(CardType As renvefenDTACreditCard, CardNo As String, Err As renvefenDTAErrCode)
        Dim Dta = TrialBox.Demo()
        ' For Other only the Luhn sum decides here: in 79927398713, doubling every second digit
        ' from the right and adding the digits gives 70, a multiple of ten, while ending in 0
        ' gives 67.
        Assert.Equal(Err = renvefenDTAErrCode.ErrorNone, Dta.CheckCreditCard(CardType, CardNo))
        Assert.Equal(Err, Dta.ErrCode)
    End Sub

    <Fact>
    Public Sub FormatBlzGroupsEightDigits()
        Assert.Equal("370 400 44", DtaFile.FormatBlz("37040044"))
        ' The dash is dropped and the seven remaining digits are not grouped.
        Assert.Equal("3704004", DtaFile.FormatBlz("370-4004"))
    End Sub

    <Theory>
    <InlineData("DE89370400440532013000", "COBADEFFXXX", True, renvefenDTAErrCode.ErrorNone, "")>
    <InlineData("DE89370400440532013000", "COBADEFF", True, renvefenDTAErrCode.ErrorNone, "")>
    <InlineData("DE89370400440532013000", "PBNKDEFFXXX", False, renvefenDTAErrCode.ErrorSEPABadBIC, "COBADEFFXXX")>
    <InlineData("DE88370400440532013000", "COBADEFFXXX", False, renvefenDTAErrCode.ErrorSEPABadIBAN, "")>
    <InlineData("DE08370400440532013100", "COBADEFFXXX", False, renvefenDTAErrCode.ErrorKtoInvalid, "")>
    <InlineData("DE44999999990532013000", "COBADEFFXXX", False, renvefenDTAErrCode.ErrorSEPABadBIC, "")>
    Public Sub IBANIsValidChecksBankAccountAndBIC(IBAN As String, BIC As String, Valid As Boolean, Err As renvefenDTAErrCode, Expected As String)
        Dim Dta = TrialBox.Demo()
        ' An eight-character BIC counts like its XXX form. A BIC that does not match the IBAN's
        ' bank fails with ExpectedBIC naming the matching one, and ExpectedBIC stays empty when
        ' the bank code is unknown.
        Assert.Equal(Valid, Dta.IBANIsValid(IBAN, BIC))
        Assert.Equal(Err, Dta.ErrCode)
        Assert.Equal(Expected, Dta.ExpectedBIC)
    End Sub

    <Fact>
    Public Sub DemoKeyShowsTheTrialBoxAndRejectedKeyIsUnlicensed()
        TrialBox.Watch()
        Dim Before = TrialBox.Closed
        Dim Dta As New DtaFile("DEMO")
        ' Closed has already grown when the constructor returns, so the box was shown and closed
        ' during construction.
        Assert.True(TrialBox.Closed > Before)
        Assert.True(Dta.CheckKontoNr("50010517", "1234567897"))

        Dim Rejected As New DtaFile("123456789")
        Assert.False(Rejected.CheckKontoNr("50010517", "1234567897"))
        Assert.Equal(renvefenDTAErrCode.ErrorLicense, Rejected.ErrCode)
        Assert.False(Rejected.CheckIBAN("DE89370400440532013000"))
        Assert.Equal(renvefenDTAErrCode.ErrorLicense, Rejected.ErrCode)
        ' Another DEMO instance puts the process-wide licence state back into trial mode for the
        ' tests that run later.
        TrialBox.Demo()
    End Sub

    <Fact>
    Public Sub WithoutKeyTheChecksAreUnlicensed()
        ' The licence state is shared by the process, so a first DtaFile without a key is made in
        ' a fresh application domain.
        Dim Domain = AppDomain.CreateDomain("NoKey", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            ' As a MarshalByRefObject the probe comes back as a proxy, so its code runs in the new
            ' domain with that domain's own TrialBox and licence state.
            Dim Probe = CType(Domain.CreateInstanceAndUnwrap(GetType(NoKeyProbe).Assembly.FullName, GetType(NoKeyProbe).FullName), NoKeyProbe)
            Assert.Equal(renvefenDTAErrCode.ErrorLicense, Probe.CheckKontoNrWithoutKey())
        Finally
            AppDomain.Unload(Domain)
        End Try
    End Sub

    Public Class NoKeyProbe
        Inherits MarshalByRefObject

        Public Function CheckKontoNrWithoutKey() As renvefenDTAErrCode
            TrialBox.Watch()
            Dim Dta As New DtaFile()
            Dta.CheckKontoNr("50010517", "1234567897")
            Return Dta.ErrCode
        End Function
    End Class
End Class
