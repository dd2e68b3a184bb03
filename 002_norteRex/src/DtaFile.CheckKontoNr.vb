' Checks a German account number against its bank code. The bank record is read from resources,
' and its field 1 is passed as the check method to clsKtoCheck.CheckKonto. The outcome comes back
' both as the Boolean result and in _ErrCode.
Partial Public Class DtaFile
    ''' <summary>
    ''' Holds the reason left by whichever check ran most recently on this instance; it is read
    ''' through ErrCode.
    ''' </summary>
    Private _ErrCode As renvefenDTAErrCode
#Region "Fachliche Properties & Methoden"
    Public Function CheckKontoNr(ByVal Blz As String, ByVal KtoNr As String) As Boolean
        Dim s() As String
        Dim KtoCheck As clsKtoCheck
        Dim r As clsKtoCheck.KtoResult

        ' This test runs before _ErrCode is reset to ErrorNone.
        If Not IsProVersion Then
            _ErrCode = renvefenDTAErrCode.ErrorLicenseVersion
            Return False
        End If

        _ErrCode = renvefenDTAErrCode.ErrorNone

        If NoLicense Then
            _ErrCode = renvefenDTAErrCode.ErrorLicense
            Return False
        End If

        Blz = MakeNumeric(Blz)
        If Blz.Length = 8 Then
            Try
                ' For an unknown code, GetString returns Nothing and Split throws. The Catch then
                ' reports ErrorBlzNotFound, as it does for any other exception in this block,
                ' including ones raised by CheckKonto.
                s = My.Resources.ResourceManager.GetString("DE" & Blz).Split(New Char() {"|"c})

                KtoNr = MakeNumeric(KtoNr)
                If Len(KtoNr) <= 1 Then _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid : Return False

                KtoCheck = New clsKtoCheck()
                r = KtoCheck.CheckKonto(Blz, KtoNr, s(1))

                Select Case r
                    Case clsKtoCheck.KtoResult.KtoNoCheck
                        _ErrCode = renvefenDTAErrCode.ErrorKtoNoCheck
                        ' True here still comes with ErrorKtoNoCheck, so callers must read ErrCode
                        ' to tell an unchecked account from a verified one.
                        Return True
                    Case clsKtoCheck.KtoResult.KtoInvalid
                        _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                        Return False
                End Select

                Return True

            Catch ex As Exception
                _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
            End Try
        Else
            _ErrCode = renvefenDTAErrCode.ErrorBlzLen
        End If

        Return False
    End Function
#End Region
End Class
