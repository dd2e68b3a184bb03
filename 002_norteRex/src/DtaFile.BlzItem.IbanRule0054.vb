' Rewrites a fixed set of ten-character account-number strings, either to a replacement number or
' to themselves, and sets _checkMethod to "09" for every listed value. The work is done by one
' private method inside the nested BlzItem container of the partial DtaFile class. It changes its
' argument through ByRef, so the caller's own variable holds the replacement after the call. Every
' path returns True, so a caller can only tell that a value matched by looking at the changed
' string or at _checkMethod. Values that are not listed pass through with both the string and
' _checkMethod left as they were.
Imports System.ComponentModel

Partial Public Class DtaFile
    Implements IDisposable


#Region "..:: Data Container ::.."

    Partial Public Class BlzItem

#Region "..:: Check IBAN ::.."

        ''' <summary>
        ''' KontoNr must already be the full ten-character, zero-padded form, because every Case
        ''' compares the whole string. An unpadded "500" or a value with spaces matches nothing and
        ''' is returned unchanged. Because the parameter is ByRef, any argument passed as a variable
        ''' is overwritten in place.
        ''' </summary>
        Private Function NormalizeAccountNumber(ByRef KontoNr As String) As Boolean
            ' The result is set once here and never reassigned. The replacing cases do not use
            ' Return; they leave the Select and reach End Function, which returns this preset
            ' True.
            NormalizeAccountNumber = True

            ' Select Case takes only the first matching Case and never falls through to the next
            ' one. With no Case Else, unmatched input leaves both KontoNr and _checkMethod exactly
            ' as the caller had them.
            Select Case KontoNr
                ' Worked trace: a caller passing "0000000500" gets back "0000500500" in its
                ' variable, finds _checkMethod set to "09", and receives True.
                Case "0000000500"
                    KontoNr = "0000500500"
                    _checkMethod = "09"
                Case "0000000502"
                    KontoNr = "0000502502"
                    _checkMethod = "09"
                Case "0000018067"
                    KontoNr = "0000180670"
                    _checkMethod = "09"
                Case "0000484848"
                    KontoNr = "0000484849"
                    _checkMethod = "09"
                Case "0000636306"
                    KontoNr = "0000063606"
                    _checkMethod = "09"
                Case "0000760440"
                    KontoNr = "0000160440"
                    _checkMethod = "09"
                Case "0001018413"
                    KontoNr = "0010108413"
                    _checkMethod = "09"
                Case "0002601577"
                    KontoNr = "0026015776"
                    _checkMethod = "09"
                ' This maps to the same target as "0000000500" above, so two different inputs end
                ' up as one value. After the call the caller cannot tell which of them it passed
                ' in.
                Case "0005005000"
                    KontoNr = "0000500500"
                    _checkMethod = "09"
                ' This series runs for the prefixes 10 to 29, 45 and 50 to 69 and changes only the
                ' last digit, from 0 to 3. For example, "0010796740" becomes "0010796743".
                ' Prefixes 30 to 44 and 46 to 49 are not listed, so those values pass through
                ' untouched.
                Case "0010796740"
                    KontoNr = "0010796743"
                    _checkMethod = "09"
                Case "0011796740"
                    KontoNr = "0011796743"
                    _checkMethod = "09"
                Case "0012796740"
                    KontoNr = "0012796743"
                    _checkMethod = "09"
                Case "0013796740"
                    KontoNr = "0013796743"
                    _checkMethod = "09"
                Case "0014796740"
                    KontoNr = "0014796743"
                    _checkMethod = "09"
                Case "0015796740"
                    KontoNr = "0015796743"
                    _checkMethod = "09"
                ' Unlike the 796740 series, this replacement changes more than the last digit:
                ' "0016307000" becomes "0163107000". The length stays ten characters, so later
                ' fixed-width handling still lines up.
                Case "0016307000"
                    KontoNr = "0163107000"
                    _checkMethod = "09"
                Case "0016610700"
                    KontoNr = "0166107000"
                    _checkMethod = "09"
                Case "0016796740"
                    KontoNr = "0016796743"
                    _checkMethod = "09"
                Case "0017796740"
                    KontoNr = "0017796743"
                    _checkMethod = "09"
                Case "0018796740"
                    KontoNr = "0018796743"
                    _checkMethod = "09"
                Case "0019796740"
                    KontoNr = "0019796743"
                    _checkMethod = "09"
                Case "0020796740"
                    KontoNr = "0020796743"
                    _checkMethod = "09"
                Case "0021796740"
                    KontoNr = "0021796743"
                    _checkMethod = "09"
                Case "0022796740"
                    KontoNr = "0022796743"
                    _checkMethod = "09"
                Case "0023796740"
                    KontoNr = "0023796743"
                    _checkMethod = "09"
                Case "0024796740"
                    KontoNr = "0024796743"
                    _checkMethod = "09"
                Case "0025796740"
                    KontoNr = "0025796743"
                    _checkMethod = "09"
                Case "0026610700"
                    KontoNr = "0266107000"
                    _checkMethod = "09"
                Case "0026796740"
                    KontoNr = "0026796743"
                    _checkMethod = "09"
                Case "0027796740"
                    KontoNr = "0027796743"
                    _checkMethod = "09"
                Case "0028796740"
                    KontoNr = "0028796743"
                    _checkMethod = "09"
                Case "0029796740"
                    KontoNr = "0029796743"
                    _checkMethod = "09"
                Case "0045796740"
                    KontoNr = "0045796743"
                    _checkMethod = "09"
                Case "0050796740"
                    KontoNr = "0050796743"
                    _checkMethod = "09"
                Case "0051796740"
                    KontoNr = "0051796743"
                    _checkMethod = "09"
                Case "0052796740"
                    KontoNr = "0052796743"
                    _checkMethod = "09"
                Case "0053796740"
                    KontoNr = "0053796743"
                    _checkMethod = "09"
                Case "0054796740"
                    KontoNr = "0054796743"
                    _checkMethod = "09"
                Case "0055796740"
                    KontoNr = "0055796743"
                    _checkMethod = "09"
                Case "0056796740"
                    KontoNr = "0056796743"
                    _checkMethod = "09"
                Case "0057796740"
                    KontoNr = "0057796743"
                    _checkMethod = "09"
                Case "0058796740"
                    KontoNr = "0058796743"
                    _checkMethod = "09"
                Case "0059796740"
                    KontoNr = "0059796743"
                    _checkMethod = "09"
                Case "0060796740"
                    KontoNr = "0060796743"
                    _checkMethod = "09"
                Case "0061796740"
                    KontoNr = "0061796743"
                    _checkMethod = "09"
                Case "0062796740"
                    KontoNr = "0062796743"
                    _checkMethod = "09"
                Case "0063796740"
                    KontoNr = "0063796743"
                    _checkMethod = "09"
                Case "0064796740"
                    KontoNr = "0064796743"
                    _checkMethod = "09"
                Case "0065796740"
                    KontoNr = "0065796743"
                    _checkMethod = "09"
                Case "0066796740"
                    KontoNr = "0066796743"
                    _checkMethod = "09"
                Case "0067796740"
                    KontoNr = "0067796743"
                    _checkMethod = "09"
                Case "0068796740"
                    KontoNr = "0068796743"
                    _checkMethod = "09"
                Case "0069796740"
                    KontoNr = "0069796743"
                    _checkMethod = "09"
                ' Traced: dropping the trailing zero of "1761070000" gives "176107000", and
                ' padding it back to ten characters gives the replacement "0176107000".
                Case "1761070000"
                    KontoNr = "0176107000"
                    _checkMethod = "09"
                Case "2210531180"
                    KontoNr = "0201053180"
                    _checkMethod = "09"
                ' From here on, each Case leaves KontoNr as it is and returns at once, so the only
                ' effect of a match is setting _checkMethod. Every one of these blocks does the
                ' same thing, so moving an entry from one block to another changes nothing.
                Case "0000624044",
                     "0004063060",
                     "0020111908",
                     "0020211908",
                     "0020311908",
                     "0020411908",
                     "0020511908",
                     "0020611908",
                     "0020711908",
                     "0020811908",
                     "0020911908",
                     "0021111908",
                     "0021211908",
                     "0021311908",
                     "0021411908"
                    _checkMethod = "09"
                    Return True   'ist sowieso richtig
                Case "0021511908",
                     "0021611908",
                     "0021711908",
                     "0021811908",
                     "0021911908",
                     "0022111908",
                     "0022211908",
                     "0022311908",
                     "0022411908",
                     "0022511908",
                     "0022611908",
                     "0046211991",
                     "0050111908",
                     "0050211908",
                     "0050311908"

                    _checkMethod = "09"
                    Return True   'ist sowieso richtig
                ' The key is nine "0" characters followed by the control character ChrW(1), not
                ' the digit "1". So "0000000001" does not match this Case and passes through
                ' without setting _checkMethod.
                Case "000000000" & ChrW(1)
                    _checkMethod = "09"
                    Return True   'ist sowieso richtig

                ' This list includes non-numeric text ("0Übersicht", "Kontonummer") and the
                ' all-zero number. Exactly these strings are accepted like the listed account
                ' numbers: they get check method "09" and True, with the string unchanged.
                Case "0Übersicht",
                     "0000000000",
                     "Kontonummer",
                     "0050411908",
                     "0050511908",
                     "0050611908",
                     "0050711908",
                     "0050811908",
                     "0050911908",
                     "0051111908",
                     "0051111991"
                    _checkMethod = "09"
                    Return True
                ' Numbers ending in 11991 sit beside the 11908 ones in these lists. Only the exact
                ' strings written here match, so other 11991 values fall through unchanged.
                Case "0051211908",
                     "0051211991",
                     "0051311908",
                     "0051411908",
                     "0051511908",
                     "0051611908",
                     "0051711908",
                     "0051811908",
                     "0051911908",
                     "0052111908",
                     "0052111991",
                     "0052211908",
                     "0052211991",
                     "0052311908",
                     "0052411908"

                    _checkMethod = "09"
                    Return True
                Case "0052511908",
                     "0052611908",
                     "0052711908",
                     "0052811908",
                     "0052911908",
                     "0053111908",
                     "0053211908",
                     "0053311908",
                     "0057111908",
                     "0058111908"
                    _checkMethod = "09"
                    Return True
                Case "0058211908",
                     "0058311908",
                     "0058411908",
                     "0058511908",
                     "0080111908",
                     "0080211908",
                     "0080311908",
                     "0080411908",
                     "0080511908",
                     "0080611908",
                     "0080711908",
                     "0080811908"
                    _checkMethod = "09"
                    Return True
                Case "0080911908",
                     "0081111908",
                     "0081211908",
                     "0081311908",
                     "0081411908",
                     "0081511908",
                     "0081611908",
                     "0081711908",
                     "0081811908",
                     "0081911908",
                     "0082111908",
                     "0082211908",
                     "0082311908",
                     "0082411908",
                     "0082511908"
                    _checkMethod = "09"
                    Return True
                ' This is the last Case. A value not found in any list skips all of them, reaches
                ' End Function, and returns the preset True without touching _checkMethod.
                Case "0082611908",
                     "0082711908",
                     "0082811908",
                     "0082911908",
                     "0099624044",
                     "0300143869"
                    _checkMethod = "09"
                    Return True
            End Select

        End Function

#End Region

    End Class

#End Region

End Class
