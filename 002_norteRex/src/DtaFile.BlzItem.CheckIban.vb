' Checks a bank item's account number before an IBAN is calculated. It refuses bank codes and
' account ranges for which no IBAN may be calculated, and rewrites the account number for check
' methods 13 and 76. CheckIban reads the enclosing BlzItem's _bankCode and _checkMethod and
' reports failures in _ErrCode. It may also change _checkMethod and _bic. The account number is
' passed by reference, so the caller receives the rewritten form.
#Region "Imports"
#End Region

Partial Public Class DtaFile
  Implements IDisposable

#Region "Public Methods, Properties, Constructor, Destructor"


#Region "BlzItem - Private Methods"

  Partial Public Class BlzItem

    ''' <summary>
    ''' Returns True when an IBAN may be calculated, and on False _ErrCode holds the reason. KontoNr
    ''' is replaced only when clsKtoCheck reports the new form as valid.
    ''' </summary>
    Private Function CheckIban(ByRef KontoNr As String) As Boolean
      Dim retValue As Boolean = True
      ' Holds the result of the pseudo-account test. It is applied only at the end, so the
      ' branching below still uses the original check method.
      Dim r As Boolean = False

      ' These bank codes are refused before any account processing, so KontoNr is left unchanged.
      Select Case _bankCode
        Case "10045050", "250040033", "70045050"
          _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
          Return False
        Case "10040085", "35040085", "36040085", "44040085", "50040085", "67040085", "82040085"
          _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
          Return False
      End Select
      If CheckIBAN_000500_Pseudo(KontoNr) Then
        r = True
      End If

      ' Method 09 needs no adjustment here. For method 13 the shifted form is tried first and the
      ' number as given second.
      If _checkMethod = "09" Then
      ElseIf _checkMethod = "13" Then
        Dim kto13 As New clsKtoCheck
        retValue = False
        ' The shift applies to numbers with three or four leading zeros followed by a non-zero
        ' digit: two zeros are dropped and "00" is appended. Example: "0001234567" becomes
        ' "0123456700", which replaces KontoNr only if it validates under the bank's method.
        If (Left(KontoNr, 3) = "000" And Mid(KontoNr, 4, 1) <> "0") Or (Left(KontoNr, 4) = "0000" And Mid(KontoNr, 5, 1) <> "0") Then
          If kto13.CheckKonto(_bankCode, Mid(KontoNr, 3) & "00", _checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
            KontoNr = Mid(KontoNr, 3) & "00"
            retValue = True
          End If
        End If
        ' Falls back to the number as given. A valid result may supply a replacement in
        ' NewKontoNr, which is taken only when it is non-empty.
        If Not retValue Then
          retValue = True
          If kto13.CheckKonto(_bankCode, KontoNr, _checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
            If kto13.NewKontoNr.Length > 0 Then KontoNr = kto13.NewKontoNr
          Else

            ' Retries the shifted form. If it also fails, the number is rejected with
            ' ErrorKtoInvalid.
            If (Left(KontoNr, 3) = "000" And Mid(KontoNr, 4, 1) <> "0") Or (Left(KontoNr, 4) = "0000" And Mid(KontoNr, 5, 1) <> "0") Then
              If kto13.CheckKonto(_bankCode, Mid(KontoNr, 3) & "00", _checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
                KontoNr = Mid(KontoNr, 3) & "00"
              Else
                _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                retValue = False
              End If
            Else
              _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
              retValue = False
            End If
          End If
        End If
        kto13 = Nothing
      ElseIf _checkMethod = "76" Then
        Dim kto76 As New clsKtoCheck
        ' For method 76 a failed check is not an error. KontoNr is replaced only when the check
        ' passes and supplies a new number.
        If kto76.CheckKonto(_bankCode, KontoNr, _checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
          If kto76.NewKontoNr.Length > 0 Then
            KontoNr = kto76.NewKontoNr
          End If
        End If
        kto76 = Nothing
      End If

      ' Val reads the leading digits of the possibly rewritten number. Accounts from 998000000 to
      ' 999499999 at the listed bank codes are refused. This step runs even after an earlier
      ' failure, so _ErrCode can end as ErrorSEPACalcIBANNoUsage instead of ErrorKtoInvalid.
      Select Case Val(KontoNr)
        Case 998000000 To 999499999
          Select Case _bankCode
            Case "10080900", "25780022",
                 "42080082", "53080030", "64380011",
                 "79080052"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "12080000",
                 "25980027", "42680081", "54080021",
                 "65080009", "79380051"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "13080000",
                 "26080024", "43080083", "54280023",
                 "65180005", "79580099"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "14080000",
                 "26281420", "44080055", "54580020",
                 "65380003", "80080000"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "15080000",
                 "26580070", "44080057", "54680022",
                 "66280053", "81080000"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "16080000",
                 "26880063", "44580070", "55080065",
                 "66680013", "82080000"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "17080000",
                 "26981062", "45080060", "57080070",
                 "67280051", "83080000"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "18080000",
                 "28280012", "46080010", "58580074",
                 "69280035", "84080000"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
            Case "20080055", "29280011", "47880031", "59080090", "70080056", "85080200",
                 "20080057", "30080055", "49080025", "60080055", "70080057", "86080055",
                 "21080050", "30080057", "50080055", "60080057", "70380006", "86080057",
                 "21280002", "31080015", "50080057", "60380002", "71180005", "87080000",
                 "21480003", "32080010", "50080081", "60480008", "72180002",
                 "21580000", "33080030", "50080082", "61080006", "73180011",
                 "22180000", "34080031",
                 "50680002", "61281007", "73380004",
                 "22181400", "34280032",
                 "50780006", "61480001", "73480013",
                 "22280000",
                 "36280071", "50880050", "62080012", "74180009",
                 "24080000",
                 "36580072", "51080000", "62280012", "74380007",
                 "24180001",
                 "40080040", "51380040", "63080015", "75080003",
                 "25480021",
                 "41280043", "52080080", "64080014", "76080053"
              _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
              retValue = False
          End Select
      End Select

      ' A positive pseudo-account test switches the item's check method to 09 whatever the result,
      ' which affects later uses of _checkMethod.
      If r Then _checkMethod = "09"
      If retValue Then
        ' For accepted items whose bank code has 4 as its fourth digit, the BIC is overwritten
        ' with a fixed value, except for the four listed codes. Example: 50040000 matches,
        ' 20041111 does not.
        If Mid(_bankCode, 4, 1) = "4" And
           Not (_bankCode = "20041155") And
           Not (_bankCode = "20041111") And
           Not (_bankCode = "20041133") And
           Not (_bankCode = "20041144") Then
          _bic = "COBADEFFXXX"
        End If
      End If

      Return retValue

    End Function


#End Region

  End Class

#End Region


End Class
