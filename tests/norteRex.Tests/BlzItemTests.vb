''' <summary>
''' Checks DtaFile.BlzItem in three areas. First, looking up a bank from an eight-digit code or from
''' an 8- or 11-character BIC. Second, clearing the item when a later BankCode is unknown or too
''' short. Third, CalcIBAN, which either fills IBAN and BIC or sets ErrCode and returns False. Every
''' test calls TrialBox.Demo before building an item, and the rule-based cases reuse
''' CalcIBANStandard's assertions with their own data.
''' </summary>
Public Class BlzItemTests

    <Theory>
    <InlineData("10010010")>
    <InlineData("PBNKDEFF")>
    <InlineData("PBNKDEFFXXX")>
    Public Sub FindsTheBankByCodeOrBIC(BankCode As String)
        TrialBox.Demo()
        Dim Item As New DtaFile.BlzItem(BankCode)
        Assert.True(Item.IsValid)
        Assert.Equal("10010010", Item.BankCode)
        ' Whether looked up by the 8-character BIC or by the code, the item reports the full
        ' 11-character BIC; both arrays go into one assertion so a failure shows every field at
        ' once.
        Assert.Equal(New String() {"Postbank", "24", "Postbank Berlin", "10916", "Berlin", "PBNKDEFFXXX"},
                     New String() {Item.Name, Item.Pz, Item.Institut, Item.Plz, Item.Ort, Item.BIC})
    End Sub

    <Theory>
    <InlineData("99999999", renvefenDTAErrCode.ErrorBlzNotFound)>
    <InlineData("XXXXDEFF", renvefenDTAErrCode.ErrorBlzNotFound)>
    <InlineData("1001001", renvefenDTAErrCode.ErrorBlzLen)>
    Public Sub UnknownOrShortCodeClearsTheItem(BankCode As String, Err As renvefenDTAErrCode)
        TrialBox.Demo()
        Dim Item As New DtaFile.BlzItem("10010010")
        ' The item starts valid from 10010010, so setting BankCode afterwards shows that a failed
        ' lookup also wipes the data already loaded.
        Item.BankCode = BankCode
        Assert.False(Item.IsValid)
        Assert.Equal(Err, Item.ErrCode)
        Assert.Equal("", Item.Name & Item.Pz & Item.BIC)
        ' CalcIBAN on a cleared item returns False and keeps the lookup's error code instead of
        ' replacing it.
        Assert.False(Item.CalcIBAN("1234567898"))
        Assert.Equal(Err, Item.ErrCode)
    End Sub

    <Theory>
    <InlineData("50010517", "1234567897", "DE75500105171234567897", "INGDDEFFXXX")>
    <InlineData("10030200", "123456600", "DE27100700000123456600", "DEUTDEBBXXX")>
    Public Sub CalcIBANStandard(Blz As String, KontoNr As String, IBAN As String, BIC As String)
        TrialBox.Demo()
        Dim Item As New DtaFile.BlzItem(Blz)
        Assert.True(Item.CalcIBAN(KontoNr))
        Assert.Equal(IBAN, Item.IBAN)
        Assert.Equal(BIC, Item.BIC)
        Assert.Equal(renvefenDTAErrCode.ErrorNone, Item.ErrCode)
    End Sub

    <Fact>
    Public Sub CalcIBANRefusesAWrongCheckDigitAndThenTakesAValidAccount()
        TrialBox.Demo()
        Dim Item As New DtaFile.BlzItem("50010517")
        Assert.False(Item.CalcIBAN("1234567890"))
        Assert.Equal(renvefenDTAErrCode.ErrorKtoInvalid, Item.ErrCode)
        ' A refused account leaves IBAN empty, and the same item still accepts the corrected
        ' number on the next call.
        Assert.Equal("", Item.IBAN)
        Assert.True(Item.CalcIBAN("1234567897"))
        Assert.Equal("DE75500105171234567897", Item.IBAN)
    End Sub

    ''' <summary>
    ''' The bank part of the expected IBAN can differ from the item's code, as 70020270 yields an
    ''' IBAN built on 76420080, and short accounts come out padded to ten digits, as 123455 becomes
    ''' 0000123455.
    ''' </summary>
    <Theory>
    <InlineData("37040044", "1888", "DE09370400440212129101", "COBADEFFXXX")>
    <InlineData("50050201", "2000", "DE42500502010000222000", "HELADEF1822")>
    <InlineData("76420080", "1234567892", "DE90764200801234567892", "HYVEDEMM473")>
    <InlineData("70020270", "1234567892", "DE90764200801234567892", "HYVEDEMM473")>
    <InlineData("55050000", "35000", "DE94600501017401555913", "SOLADEST600")>
    <InlineData("60020030", "1003340500", "DE06600501010002001155", "SOLADEST600")>
    <InlineData("60050000", "3002", "DE23600501010001367924", "SOLADEST600")>
    <InlineData("55050000", "123455", "DE65550500000000123455", "SOLADEST550")>
    <InlineData("10020200", "1234567890", "DE57500202001234567890", "BHFBDEFF500")>
    <InlineData("13091054", "1718190", "DE47130910540001718190", "GENODEF1HST")>
    <InlineData("11010111", "36", "DE29380101111010240003", "ESSEDE5F100")>
    Public Sub CalcIBANThroughTheBanksRule(Blz As String, KontoNr As String, IBAN As String, BIC As String)
        CalcIBANStandard(Blz, KontoNr, IBAN, BIC)
    End Sub

    <Fact>
    Public Sub RuleRefusesAnAccountWithoutListedPrefix()
        TrialBox.Demo()
        Dim Item As New DtaFile.BlzItem("76420080")
        Assert.False(Item.CalcIBAN("0400000000"))
        Assert.Equal(renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage, Item.ErrCode)
    End Sub
End Class
