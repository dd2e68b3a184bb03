Public Class KtoCheckTests

    <Theory>
    <InlineData("50010517", "1234567897", True)>
    <InlineData("50010517", "1234567890", False)>
    <InlineData("10010010", "1234567890", False)>
    <InlineData("10070000", "123456600", True)>
    <InlineData("10070000", "123456700", False)>
    Public Sub CheckKontoNrRunsTheBanksMethod(Blz As String, KtoNr As String, Valid As Boolean)
        Dim Dta = TrialBox.Demo()
        Assert.Equal(Valid, Dta.CheckKontoNr(Blz, KtoNr))
        Assert.Equal(If(Valid, renvefenDTAErrCode.ErrorNone, renvefenDTAErrCode.ErrorKtoInvalid), Dta.ErrCode)
    End Sub

    <Fact>
    Public Sub MethodWithoutCheckGivesNoCheck()
        Dim Dta = TrialBox.Demo()
        Assert.True(Dta.CheckKontoNr("10020200", "1234567890"))
        Assert.Equal(renvefenDTAErrCode.ErrorKtoNoCheck, Dta.ErrCode)
    End Sub

    <Theory>
    <InlineData("55050000", "35000", "DE94600501017401555913")>
    <InlineData("60020030", "1003340500", "DE06600501010002001155")>
    <InlineData("60050000", "3002", "DE23600501010001367924")>
    <InlineData("55050000", "123455", "DE65550500000000123455")>
    Public Sub Rule005300MovesListedAccountsTo60050101(Blz As String, KontoNr As String, IBAN As String)
        TrialBox.Demo()
        Dim Item As New DtaFile.BlzItem(Blz)
        Assert.True(Item.CalcIBAN(KontoNr))
        Assert.Equal(IBAN, Item.IBAN)
    End Sub
End Class
