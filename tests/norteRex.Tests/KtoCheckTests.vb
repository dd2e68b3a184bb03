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

    ' Wrong numbers that a method's special case must refuse: method 25 with remainder 10 and
    ' no 8 or 9 as second digit, 69 with an unpadded 93 number, 87 with digits 4 to 10 all
    ' zero, B0 with an 8 as eighth digit.
    <Theory>
    <InlineData("25", "1000000060")>
    <InlineData("69", "931234561")>
    <InlineData("87", "0000000000")>
    <InlineData("B0", "1234567808")>
    Public Sub MethodRefusesWrongNumber(Method As String, KontoNr As String)
        Assert.Equal(clsKtoCheck.KtoResult.KtoInvalid, New clsKtoCheck().CheckKonto("", KontoNr, Method))
    End Sub
End Class
