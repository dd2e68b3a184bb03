' Adjusts a BlzItem's account number before IBAN calculation. Each function takes the number by
' reference, may rewrite it, and may also change the shared fields _bankCode, _checkMethod, _bic,
' _IBAN and _ErrCode. Every function first sets its result to True and returns False only after
' setting _ErrCode, so False means rejected and True means continue, possibly with a warning left
' in _ErrCode. The two general checks validate methods 63 and C7 through clsKtoCheck and take its
' NewKontoNr as a replacement number; the other functions rewrite fixed bank codes or specific
' account numbers. Account matches are exact string comparisons, so the special cases apply only
' to numbers zero-padded to ten characters.
Option Strict Off
Option Explicit On

Imports System.Math

Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class BlzItem

        'Anpassungen, die vor der Durchleitung der IBAN-Berechnung erfolgen müssen
        '-------------------------------------------------------------------------
        Private Function CheckAccountNumberGeneral(ByRef KontoNr As String) As Boolean
            'Beschreibung
            '------------
            '  Prüfziffernanpassung für die Verfahren 63 und C7,
            '  danach Verfahren 90 - Berechnung der 10er-Kontonummer

            Dim Pruefziffer As clsKtoCheck

            ' Error paths below set this to False; warning paths leave it True.
            CheckAccountNumberGeneral = True

            'Ungültige Kontonummern aus Bundesbank-Filelayout
            If _bankCode = "10020000" Then
                ' Bank code 10020000 is rejected for IBAN use whatever the account, before any
                ' check digit test runs.
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                CheckAccountNumberGeneral = False
                Exit Function

                'Vor IBAN Berechnung speziellen Kontonummer Ersatz
            ElseIf _bankCode = "50070010" And KontoNr = "0000009999" Then
                ' The substitute number, method "09" and a ready-made _IBAN are set, and the
                ' function returns True at once, so the prefix test at the end is skipped for this
                ' account.
                KontoNr = "0092777202"
                _checkMethod = "09"
                _IBAN = "DE80500700100092777202"
                Exit Function
            End If

            If _checkMethod = "63" Then
                Pruefziffer = New clsKtoCheck
                ' A result of 0 means the check accepted the number; a non-empty NewKontoNr then
                ' supplies the number to use instead.
                Select Case Pruefziffer.CheckKonto(_bankCode, KontoNr, _checkMethod)
                    Case 0
                        If Pruefziffer.NewKontoNr.Length > 0 Then
                            _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANWarning
                            KontoNr = Pruefziffer.NewKontoNr
                        ElseIf Pruefziffer.CheckKonto(_bankCode, Mid(KontoNr, 3) & "00", _checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
                            _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANWarning
                            If Left(KontoNr, 4) = "0000" Then
                                KontoNr = Mid(KontoNr, 3) & "00"
                            End If
                        End If

                    Case Else
                        ' For a non-zero result, numbers whose first digit is 1-9 and that end in
                        ' "000" are shifted right one place behind a leading zero, dropping the
                        ' last character, e.g. "1234567000" becomes "0123456700". Other failing
                        ' numbers reach the prefix test unchanged.
                        If Right(KontoNr, 3) = "000" And Val(Left(KontoNr, 1)) > 0 Then
                            'Verfahren 90 - Berechnung der 10er-Kontonummer
                            KontoNr = "0" & Left(KontoNr, 9)
                            ' Option Strict Off lets the result be used as a condition: any
                            ' non-zero result rejects the shifted number, while zero keeps it with
                            ' a warning.
                            If Pruefziffer.CheckKonto(_bankCode, KontoNr, _checkMethod) Then
                                _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                                'auch mit 0000 String vor der Durchleitung nicht ok
                                CheckAccountNumberGeneral = False
                            Else
                                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANWarning
                            End If
                        End If
                End Select

                Pruefziffer = Nothing
            ElseIf _checkMethod = "C7" Then
                Pruefziffer = New clsKtoCheck
                ' C7 results other than 0 match no case, so such numbers reach the prefix test
                ' unchanged.
                Select Case Pruefziffer.CheckKonto(_bankCode, KontoNr, _checkMethod)
                    Case 0
                        ' A NewKontoNr of "0" rejects the account for IBAN use; any other
                        ' non-empty value replaces the number.
                        If Pruefziffer.NewKontoNr = "0" Then
                            _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                            CheckAccountNumberGeneral = False
                        ElseIf Pruefziffer.NewKontoNr.Length > 0 Then
                            _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANWarning
                            KontoNr = Pruefziffer.NewKontoNr
                        End If
                End Select
                Pruefziffer = Nothing
            End If

            'IBAN Berechnung sonst immer Fehler
            If Left(KontoNr, 4) = "0000" Or (Left(KontoNr, 1) <> "0") Then
                ' This test covers every method: the number must start with "0" but not with
                ' "0000". "0012345678" passes; "1234567890" and "0000123456" fail.
                _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                CheckAccountNumberGeneral = False
            End If

        End Function
        ''' <summary>
        ''' A stricter variant. For method 63 the count of significant digits chooses the path,
        ''' failing results reject instead of falling through, and the final prefix test applies
        ''' only to method 63.
        ''' </summary>
        Private Function CheckAccountNumberGeneralStrict(ByRef KontoNr As String) As Boolean
            'Beschreibung
            '------------
            '  Prüfziffernanpassung für die Verfahren 63 und C7

            'Vor Durchleitung optimieren fur IBAN Berechnung

            Dim Pruefziffer As clsKtoCheck
            ' s holds the number without leading zeros and is used only to count significant
            ' digits; KontoNr itself is never stripped.
            Dim s As String

            CheckAccountNumberGeneralStrict = True                             'Standardwert

            s = KontoNr

            'Ungültige Bankverbindungen nach Bundesbank-Filelayout
            If _bankCode = "10020000" Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                CheckAccountNumberGeneralStrict = False
                Exit Function

                'Vor IBAN Berechnung speziellen Kontonummer Ersatz
            ElseIf _bankCode = "50070010" And KontoNr = "0000009999" Then
                KontoNr = "0092777202"
                _checkMethod = "09"
                _IBAN = "DE80500700100092777202"
                Exit Function
            End If

            If _checkMethod = "63" Then
                If Left(KontoNr, 1) = "0" Then
                    'nur für IBAN Berechnung
                    'Führende Nullen weg
                    Do While Left(s, 1) = "0" And Len(s) > 0
                        s = Mid(s, 2)
                    Loop
                    ' Fewer than five significant digits is rejected. An all-zero number strips to
                    ' an empty string and lands here too.
                    If Len(s) < 5 Then
                        'ungültiger 63er String
                        CheckAccountNumberGeneralStrict = False
                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                        Exit Function
                    Else
                        Pruefziffer = New clsKtoCheck
                        If Len(s) < 7 Then
                            ' Five or six significant digits: the number is shifted left two
                            ' places with "00" appended, e.g. "0000123456" becomes "0012345600".
                            ' It must then pass without a replacement number, or it is rejected.
                            KontoNr = Mid(KontoNr, 3) & "00"
                            Select Case Pruefziffer.CheckKonto(_bankCode, KontoNr, _checkMethod)
                                Case 0 'ok
                                    If Pruefziffer.NewKontoNr.Length > 0 Then
                                        _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                                        CheckAccountNumberGeneralStrict = False
                                        Exit Function
                                    End If
                                Case Else
                                    _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                                    CheckAccountNumberGeneralStrict = False
                                    Exit Function
                            End Select
                        Else  'len>6
                            ' Seven or more significant digits: the unshifted number is checked,
                            ' and any non-zero result rejects it.
                            Select Case Pruefziffer.CheckKonto(_bankCode, KontoNr, _checkMethod)
                                Case 0 'pz ok
                                    ' Only exactly seven digits are rewritten: to NewKontoNr if
                                    ' one is given, otherwise to the shifted form when that is
                                    ' valid without a replacement, e.g. "0001234567" becomes
                                    ' "0123456700". Eight or more digits stay as they are.
                                    If Len(s) = 7 Then
                                        'Verfahren 90 - Berechnung der 10er-Kontonummer
                                        If Pruefziffer.NewKontoNr.Length > 0 Then
                                            KontoNr = Pruefziffer.NewKontoNr
                                        Else
                                            'Testen der umgekehrten Version ob command ok ist
                                            If Pruefziffer.CheckKonto(_bankCode, Mid(KontoNr, 3) & "00", _checkMethod) = clsKtoCheck.KtoResult.KtoValid Then
                                                If Pruefziffer.NewKontoNr.Length = 0 Then
                                                    KontoNr = Mid(KontoNr, 3) & "00"
                                                End If
                                            End If
                                        End If
                                    End If
                                Case Else
                                    'ungültiger 63er String
                                    _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                                    CheckAccountNumberGeneralStrict = False
                                    Exit Function
                            End Select
                        End If  'end len <7
                        Pruefziffer = Nothing

                    End If
                Else
                    ' A method 63 number that does not start with "0" is rejected before any check
                    ' runs.
                    _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                    CheckAccountNumberGeneralStrict = False
                    Exit Function
                End If

            ElseIf _checkMethod = "C7" Then
                Pruefziffer = New clsKtoCheck
                Select Case Pruefziffer.CheckKonto(_bankCode, KontoNr, _checkMethod)
                    Case 0
                        If Pruefziffer.NewKontoNr = "0" Then
                            _ErrCode = renvefenDTAErrCode.ErrorSEPACalcIBANNoUsage
                            CheckAccountNumberGeneralStrict = False
                        ElseIf Pruefziffer.NewKontoNr.Length > 0 Then
                            KontoNr = Pruefziffer.NewKontoNr
                        ElseIf Pruefziffer.CheckKonto(_bankCode, Mid(KontoNr, 3) & "00", "63") = clsKtoCheck.KtoResult.KtoValid Then
                            If Pruefziffer.NewKontoNr.Length = 0 Then
                                KontoNr = Mid(KontoNr, 3) & "00"
                            End If
                        End If
                End Select
                Pruefziffer = Nothing
            End If

            ' Only method 63 gets the prefix test here, so a C7 number keeps whatever form the
            ' check produced.
            If _checkMethod = "63" Then
                'nur für IBAN Berechnung
                If Left(KontoNr, 4) = "0000" Or (Left(KontoNr, 1) <> "0") Then
                    _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                    CheckAccountNumberGeneralStrict = False
                End If
            End If

        End Function
        ''' <summary>
        ''' Switches bank code and BIC unconditionally; KontoNr is not read and the result is always
        ''' True.
        ''' </summary>
        Private Function ApplyNbagBankCode(ByRef KontoNr As String) As Boolean
            'Die Bank wird geändert, die Kontonummer bleibt identisch.

            ApplyNbagBankCode = True

            _bankCode = "36020030"
            _bic = "NBAGDE3EXXX"


        End Function
        ''' <summary>
        ''' Decides by the count of significant digits after leading zeros are stripped.
        ''' "0000123456" has 6 and is accepted with bank and BIC switched. "0000012345" has 5 and is
        ''' rejected with the bank left unchanged, as is an all-zero number, which strips to length
        ''' 0.
        ''' </summary>
        Private Function ValidateNbagAccountLength(ByRef KontoNr As String) As Boolean
            'Die Bank wird geändert, die Kontonummer bleibt identisch.

            Dim s As String

            ValidateNbagAccountLength = True

            'führende Nullen weg
            s = KontoNr
            Do While Left(s, 1) = "0" And Len(s) > 0
                s = Mid(s, 2)
            Loop

            'nur 6-, 7-, 9- oder 10-stellige Kontonummern erlaubt
            Select Case s.Length
                Case 6, 7, 9, 10

                    _bankCode = "36020030"
                    _bic = "NBAGDE3EXXX"
                Case Else
                    _ErrCode = renvefenDTAErrCode.ErrorKtoInvalid
                    ValidateNbagAccountLength = False
            End Select

        End Function
        Private Function NormalizeTestAccountBank43060967(ByRef KontoNr As String) As Boolean
            'Sonderregelung zu PZ 09
            'Zu BLZ 430 609 67 - Konto 0001111111 wird im Datenfeld "KontoNr"
            'die "KontoNr" 2222200000 eingesetzt.

            NormalizeTestAccountBank43060967 = True

            ' Both the bank code and the zero-padded account must match exactly. Only then are the
            ' number and method "09" substituted; all other accounts pass through untouched.
            If _bankCode = "43060967" And KontoNr = "0001111111" Then
                KontoNr = "2222200000"
                _checkMethod = "09"
            End If
        End Function
        Private Function NormalizeTestAccountBank26590025(ByRef KontoNr As String) As Boolean
            'Sonderregelung zu PZ 09
            'Zu BLZ 265 900 25 - Konto 0000000700 wird im Datenfeld "KontoNr"
            'die "KontoNr" 1000700800 eingesetzt.

            NormalizeTestAccountBank26590025 = True

            ' Same pattern: exact bank and padded account match, then a replacement number and
            ' method "09".
            If _bankCode = "26590025" And KontoNr = "0000000700" Then
                KontoNr = "1000700800"
                _checkMethod = "09"
            End If
        End Function
        Private Function MapAccountsBank36060295(ByRef KontoNr As String) As Boolean
            'In BLZ 360 602 95 sind die nachfolgenden Normalkonten jeweils PZ 09 und gehen wie folgt um:
            '
            '0000000094  -->   0000001694
            '0000000248  -->   0000017248
            '0000000345  -->   0000017345
            '0000000400  -->   0000014400


            MapAccountsBank36060295 = True

            If _bankCode = "36060295" Then
                ' Four fixed translations apply, each also forcing method "09". An unpadded value
                ' such as "94" matches none of them.
                Select Case KontoNr
                    Case "0000000094"
                        KontoNr = "0000001694"
                        _checkMethod = "09"
                    Case "0000000248"
                        KontoNr = "0000017248"
                        _checkMethod = "09"
                    Case "0000000345"
                        KontoNr = "0000017345"
                        _checkMethod = "09"
                    Case "0000000400"
                        KontoNr = "0000014400"
                        _checkMethod = "09"
                End Select
            End If
        End Function
        Private Function ApplyBicForBank60050101(ByRef KontoNr As String) As Boolean
            Dim blz As String

            ApplyBicForBank60050101 = True

            blz = "60050101"

            'Konten anpassen
            _bankCode = blz
            ' The bank code is overwritten unconditionally, and the BIC comes from GetBIC for the
            ' same code rather than from a literal.
            _bic = GetBIC(blz)

        End Function
        Private Function ApplyCheckPzBank35060190(ByRef KontoNr As String) As Boolean
            'Sonderregelung zu PZ 09
            'In BLZ 35060190 werden die Konto-Nrn. 0000055111 und 0008090100
            'unter Angabe der PZ 09 eingestellt.

            ApplyCheckPzBank35060190 = True


            If _bankCode = "35060190" Then
                Select Case KontoNr
                    ' Only the check method changes for these two accounts; the number stays the
                    ' same.
                    Case "0000055111", "0008090100"
                        _checkMethod = "09"
                End Select
            End If
        End Function
        Private Function ApplyCheckPzBank32060362(ByRef KontoNr As String) As Boolean
            'Sonderregelung zu PZ 09
            'BLZ 320 603 62 - Konto 0000003333, 0000004444 (PZ 09)

            ApplyCheckPzBank32060362 = True

            If _bankCode = "32060362" Then
                Select Case KontoNr
                    ' As above, the listed accounts keep their number and only switch to method
                    ' "09".
                    Case "0000003333", "0000004444"
                        _checkMethod = "09"
                End Select
            End If
        End Function
        Private Function MapBankCode25050299(ByRef KontoNr As String) As Boolean
            'BLZ 250 502 99
            'wird in
            'BLZ 250 501 80
            'geändert.

            MapBankCode25050299 = True

            ' Only this bank code is rewritten, to a fixed code and BIC; the account number is not
            ' touched.
            If _bankCode = "25050299" Then
                _bankCode = "25050180"
                _bic = "SPKHDE2HXXX"
            End If

        End Function
        Private Function NormalizeAccountPrefix(ByRef KontoNr As String) As Boolean
            'Ist die erste Stelle ungleich Null und die Stelle 4 gleich Null,
            'entfällt die Null in Stelle 4 und vorne wird eine Null ergänzt.

            NormalizeAccountPrefix = True

            ' Moves the zero from position 4 to the front, keeping the length, e.g. "1230456789"
            ' becomes "0" & "123" & "56789" = "0123456789". Numbers that already start with "0",
            ' or have a non-zero fourth character, are unchanged.
            If Left(KontoNr, 1) <> "0" And Mid(KontoNr, 4, 1) = "0" Then
                KontoNr = "0" & Left(KontoNr, 3) & Mid(KontoNr, 5)
            End If

        End Function
    End Class

End Class
