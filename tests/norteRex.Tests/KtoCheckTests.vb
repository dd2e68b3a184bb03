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
End Class
