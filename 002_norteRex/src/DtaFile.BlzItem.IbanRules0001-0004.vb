' Resolves a German bank code or a BIC into bank master data, and supplies per-account rules for
' IBAN calculation. Setting BankCode strips spaces and decides whether the value is a BIC or a
' bank code. It then stops on the license checks and reads pipe-separated records from the
' embedded resources, keyed by "DE" plus the eight-digit code. The rule functions take the account
' number by reference. They return False with an error code when no IBAN may be calculated, and
' may rewrite the number and check method first.
Imports System.Text
Partial Public Class DtaFile
    Implements IDisposable

#Region "Nested Classes"
    Partial Public Class BlzItem

        Public Property BankCode As String
            Get
                Return _bankCode
            End Get
            Set(value As String)
                Dim isBic As Boolean = False
                Clear()
                value = value.Replace(" ", "")
                If value.Length > 0 Then
                    ' An 8 or 11 character value that is not wholly numeric counts as a BIC; for
                    ' example "370 501 98" becomes "37050198" and is treated as a bank code.
                    If (value.Length = 8 Or value.Length = 11) AndAlso Not IsNumeric(value) Then
                        isBic = True
                    End If
                    If Not isBic Then
                        _bankCode = modBasic.MakeNumeric(value)
                    End If
                    ' The license checks run after _bankCode is stored, so a rejected call keeps
                    ' the digits but loads no bank data.
                    If DtaFile.NoLicense Then
                        _ErrCode = renvefenDTAErrCode.ErrorLicense
                        Return
                    End If
                    If Not DtaFile.IsProVersion Then
                        _ErrCode = renvefenDTAErrCode.ErrorLicenseVersion
                        Return
                    End If
                    If isBic Then
                        Dim bicBankCode As String = ""
                        Try
                            ' The BIC record carries the bank code in its second field; GetString
                            ' returns Nothing for a missing key, and the failing Split is caught
                            ' as ErrorBlzNotFound.
                            bicBankCode = My.Resources.ResourceManager.GetString(value).Split("|"c)(1)
                        Catch ex As Exception
                            _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
                        End Try
                        ' An eight-character BIC is retried with the branch suffix XXX appended,
                        ' since only the eleven-character form may be stored.
                        If bicBankCode.Length = 0 And value.Length = 8 Then
                            Try
                                bicBankCode = My.Resources.ResourceManager.GetString(value & "XXX").Split("|"c)(1)
                            Catch ex As Exception
                                _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
                            End Try
                        End If
                        If bicBankCode.Length > 0 Then
                            Try
                                ' Resets the error because the first lookup may already have set
                                ' ErrorBlzNotFound before the XXX retry succeeded.
                                _ErrCode = renvefenDTAErrCode.ErrorNone
                                ' Bank records hold nine fields in fixed order; a shorter record
                                ' throws on indexing, leaving the fields before it written and
                                ' _IsValid unset.
                                Dim parts As String() = My.Resources.ResourceManager.GetString("DE" & bicBankCode).Split("|"c)
                                _bankCode = bicBankCode
                                _Name = parts(0)
                                _checkMethod = parts(1)
                                _Institut = parts(2)
                                _Plz = parts(3)
                                _Ort = parts(4)
                                _bic = parts(5)
                                _IBANRegel = parts(6)
                                ' The deletion flag is set only when the eighth field is exactly
                                ' "1".
                                _LoeschKz = parts(7) = "1"
                                _NachfolgeBlz = parts(8)
                                _IsValid = True
                            Catch ex As Exception
                                _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
                            End Try
                        End If
                    ElseIf _bankCode.Length = 8 Then
                        Try
                            Dim parts As String() = My.Resources.ResourceManager.GetString("DE" & _bankCode).Split("|"c)
                            _Name = parts(0)
                            _checkMethod = parts(1)
                            _Institut = parts(2)
                            _Plz = parts(3)
                            _Ort = parts(4)
                            _bic = parts(5)
                            _IBANRegel = parts(6)
                            _LoeschKz = parts(7) = "1"
                            _NachfolgeBlz = parts(8)
                            _IsValid = True
                        Catch ex As Exception
                            _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
                        End Try
                    Else
                        _ErrCode = renvefenDTAErrCode.ErrorBlzLen
                        Return
                    End If
                Else
                    _ErrCode = renvefenDTAErrCode.ErrorBlzLen
                End If
            End Set
        End Property

#Region "Methods"
        ''' <summary>
        ''' Rejects every account unconditionally with ErrorSEPACalcIBANNoUsage; the account number
        ''' is never read.
        ''' </summary>
        Private Function RejectAllAccounts(ByRef KontoNr As String) As Boolean
            _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
            Return False
        End Function
        Private Function RejectReservedAccountRange(ByRef KontoNr As String) As Boolean
            Dim ret As Boolean = True
            ' Mid is 1-based, so this tests the eighth and ninth characters: "0000000869" fails on
            ' "86", "0000000600" fails on the "6", and "0000000123" passes.
            If Mid(KontoNr, 8, 2) = "86" Or Mid(KontoNr, 8, 1) = "6" Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                ret = False
            End If
            Return ret
        End Function
        Private Function RejectTestAccount(ByRef KontoNr As String) As Boolean
            Dim ret As Boolean = True
            ' Only this exact ten-character number is rejected; every other value returns True.
            If KontoNr = "6161604670" Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                ret = False
            End If
            Return ret
        End Function
        ''' <summary>
        ''' Swaps listed account numbers for substitutes and forces check method "09". The caller
        ''' sees the change through ByRef: "0000001111" becomes "6600012020". Unlisted numbers pass
        ''' through unchanged, and the result is always True.
        ''' </summary>
        Private Function ReplaceKnownAccount(ByRef KontoNr As String) As Boolean
            Dim ret As Boolean = True
            ' Sonderkonten
            Select Case KontoNr
                Case "0000000135"
                    KontoNr = "0990021440"
                    _checkMethod = "09"
                Case "0000001111"
                    KontoNr = "6600012020"
                    _checkMethod = "09"
                Case "0000001900"
                    KontoNr = "0920019005"
                    _checkMethod = "09"
                Case "0000007878"
                    KontoNr = "0780008006"
                    _checkMethod = "09"
                Case "0000008888"
                    KontoNr = "0250030942"
                    _checkMethod = "09"
                Case "0000009595"
                    KontoNr = "1653524703"
                    _checkMethod = "09"
                Case "0000097097"
                    KontoNr = "0013044150"
                    _checkMethod = "09"
                Case "0000112233"
                    KontoNr = "0630025819"
                    _checkMethod = "09"
                Case "0000336666"
                    KontoNr = "6604058903"
                    _checkMethod = "09"
                Case "0000484848"
                    KontoNr = "0920018963"
                    _checkMethod = "09"
            End Select
            Return ret
        End Function

#End Region

    End Class
#End Region

End Class
