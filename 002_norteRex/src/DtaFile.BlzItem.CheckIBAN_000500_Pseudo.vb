' Rewrites an account number for a fixed set of bank-code and account-number pairs, and reports
' whether the pair was in that set. The bank code comes from the enclosing BlzItem's _bankCode
' field and the account number from the caller. On a match, the replacement number goes back to
' the caller through the ByRef KontoNr parameter. Callers should therefore use KontoNr again only
' after this call returns, and should check the Boolean result before relying on the new value.
Imports System.Math

Partial Public Class DtaFile
    Implements IDisposable


    Partial Public Class BlzItem

#Region "Spezialbehandlung"

        ''' <summary>
        ''' Diese Prüfung hat das Ziel, die Gültigkeit einer Bankverbindung festzustellen, sofern es sich um ein bekanntes Institut handelt,
        ''' welches sich bisher der richtigen Berechnung durch die Prüfziffer hartnäckig verwehrt, indem es eine "abweichende Methode" verwendet.
        ''' </summary>
        ''' <returns>True = Code gefunden.</returns>
        Private Function CheckIBAN_000500_Pseudo(ByRef KontoNr As String) As Boolean

            ' The flag starts as True so that each matching Case only has to assign KontoNr; only
            ' Case Else sets it to False.
            Dim FoundResult As Boolean = True

            ' The key joins _bankCode, a "|" and KontoNr, and Select Case compares it as an exact
            ' string. KontoNr must arrive as the full ten-digit, zero-padded form: "36" with bank
            ' code "30040000" gives "30040000|36", which matches nothing.
            Select Case _bankCode & "|" & KontoNr

                ' Worked example: with _bankCode "30040000" and KontoNr "0000000036", the key is
                ' "30040000|0000000036". KontoNr becomes "0002611036", the caller sees that value
                ' through ByRef, and the function returns True.
                Case "30040000|0000000036" : KontoNr = "0002611036"
                Case "47880031|0000000050" : KontoNr = "0519899900"

                ' A comma-separated Case maps several account numbers of one bank code to a single
                ' replacement; any of the three keys yields "0001501030".
                Case "47840065|0000000050",
                     "47840065|0000000055",
                     "47840065|0000000099" : KontoNr = "0001501030"


                ' The bank code is part of the key, so the same account number can map differently
                ' per bank. "0000000094" becomes "0928553201" under 70080000 but "0002128080"
                ' under 70040041 on the next line.
                Case "70080000|0000000094" : KontoNr = "0928553201"
                Case "70040041|0000000094" : KontoNr = "0002128080"

                ' Different keys may share a replacement. "37080040|0000000100" and
                ' "37080040|0000909090" further down both produce "0269100000".
                Case "37080040|0000000100" : KontoNr = "0269100000"
                Case "38040007|0000000100" : KontoNr = "0001191600"

                Case "37080040|0000000111" : KontoNr = "0215022000"

                Case "51080060|0000000123" : KontoNr = "0012299300"
                Case "36040039|0000000150" : KontoNr = "0001616200"
                Case "68080030|0000000202" : KontoNr = "0416520200"

                Case "30040000|0000000222" : KontoNr = "0348010002"

                Case "38040007|0000000240" : KontoNr = "0001090240"

                Case "69240075|0000000444" : KontoNr = "0004455200"

                Case "60080000|0000000502" : KontoNr = "0901581400"
                Case "60040071|0000000502" : KontoNr = "0005259502"

                Case "55040022|0000000555" : KontoNr = "0002110500"

                Case "39080005|0000000556" : KontoNr = "0204655600"
                Case "39040013|0000000556" : KontoNr = "0001065556"

                Case "57080070|0000000661" : KontoNr = "0604101200"

                ' A replacement is not a padded copy of the input: "0000000700" becomes
                ' "0710000000", so the result cannot be derived from KontoNr by a rule.
                Case "26580070|0000000700" : KontoNr = "0710000000"

                Case "50640015|0000000777" : KontoNr = "0002222222"

                Case "30040000|0000000999" : KontoNr = "0001237999"

                Case "86080000|0000001212" : KontoNr = "0480375900"

                Case "37040044|0000001888" : KontoNr = "0212129101"

                Case "25040066|0000001919" : KontoNr = "0001419191"

                Case "10080000|0000001987" : KontoNr = "0928127700"

                Case "50040000|0000002000" : KontoNr = "0007284003"

                Case "20080000|0000002222" : KontoNr = "0903927200"

                Case "38040007|0000003366" : KontoNr = "0003853330"

                Case "37080040|0000004004" : KontoNr = "0233533500"
                Case "37080040|0000004444" : KontoNr = "0233000300"

                Case "43080083|0000004630" : KontoNr = "0825110100"

                Case "50080000|0000006060" : KontoNr = "0096736100"

                Case "10040000|0000007878" : KontoNr = "0002678787"

                Case "10080000|0000008888" : KontoNr = "0928126501"

                Case "50080000|0000009000" : KontoNr = "0026492100"

                Case "79080052|0000009696" : KontoNr = "0300021700"
                Case "79040047|0000009696" : KontoNr = "0006802102"

                Case "39080005|0000009800" : KontoNr = "0208457000"

                Case "50080000|0000042195" : KontoNr = "0900333200"

                Case "32040024|0000047800" : KontoNr = "0001555150"

                Case "37080040|0000055555" : KontoNr = "0263602501"
                Case "38040007|0000055555" : KontoNr = "0003055555"

                Case "50080000|0000101010" : KontoNr = "0090003500"
                Case "50040000|0000101010" : KontoNr = "0003110111"

                Case "37040044|0000102030" : KontoNr = "0002223444"

                ' "0000121200" and "0000001212" for bank code 86080000 both map to "0480375900",
                ' so two input forms lead to the same account.
                Case "86080000|0000121200" : KontoNr = "0480375900"

                Case "66280053|0000121212" : KontoNr = "0625242400"

                Case "16080000|0000123456" : KontoNr = "0012345600"

                Case "29080010|0000124124" : KontoNr = "0107502000"

                Case "37080040|0000182002" : KontoNr = "0216603302"

                ' A replacement can have a nonzero first digit, as "4050462200" does here. Code
                ' that later processes KontoNr must not assume a leading zero.
                Case "12080000|0000212121" : KontoNr = "4050462200"

                Case "37080040|0000300000" : KontoNr = "0983307900"
                Case "37040044|0000300000" : KontoNr = "0003000007"

                Case "37080040|0000333333" : KontoNr = "0270330000"

                Case "38040007|0000336666" : KontoNr = "0001052323"

                Case "55040022|0000343434" : KontoNr = "0002179000"

                Case "85080000|0000400000" : KontoNr = "0459488501"

                Case "37080040|0000414141" : KontoNr = "0041414100"
                Case "38040007|0000414141" : KontoNr = "0001080001"

                Case "20080000|0000505050" : KontoNr = "0500100600"

                Case "37080040|0000555666" : KontoNr = "0055566600"

                Case "20080000|0000666666" : KontoNr = "0900732500"

                Case "30080000|0000700000" : KontoNr = "0800005000"
                Case "70080000|0000700000" : KontoNr = "0750055500"

                Case "70080000|0000900000" : KontoNr = "0319966601"

                Case "37080040|0000909090" : KontoNr = "0269100000"
                Case "38040007|0000909090" : KontoNr = "0001191600"
                Case "70080000|0000949494" : KontoNr = "0575757500"

                Case "70080000|0001111111" : KontoNr = "0448060000"
                Case "70040041|0001111111" : KontoNr = "0001521400"

                Case "10080000|0001234567" : KontoNr = "0920192001"

                Case "38040007|0001555555" : KontoNr = "0002582666"

                Case "76040061|0002500000" : KontoNr = "0004821468"

                Case "16080000|0003030400" : KontoNr = "4205227110"

                Case "37080040|0005555500" : KontoNr = "0263602501"

                Case "75040062|0006008833" : KontoNr = "0600883300"

                Case "12080000|0007654321" : KontoNr = "0144000700"

                Case "70080000|0007777777" : KontoNr = "0443540000"
                Case "70040041|0007777777" : KontoNr = "0002136000"

                Case "64140036|0008907339" : KontoNr = "0890733900"

                ' This entry and "70080000|0000900000" above share the target "0319966601", as do
                ' the 0000700000 and 0070000000 pairs for 30080000 and 70080000.
                Case "70080000|0009000000" : KontoNr = "0319966601"

                Case "61080006|0009999999" : KontoNr = "0202427500"

                Case "12080000|0012121212" : KontoNr = "4101725100"

                Case "29080010|0012412400" : KontoNr = "0107502000"

                Case "34280032|0014111935" : KontoNr = "0645753800"

                Case "38040007|0043434343" : KontoNr = "0001181635"

                Case "30080000|0070000000" : KontoNr = "0800005000"
                Case "70080000|0070000000" : KontoNr = "0750055500"

                Case "44040037|0111111111" : KontoNr = "0003205655"

                Case "70040041|0400500500" : KontoNr = "0004005005"

                Case "60080000|0500500500" : KontoNr = "0901581400"
                ' The same input "0500500500" gives different results under 60080000 and 60040071,
                ' mirroring the "0000000502" pair further up.
                Case "60040071|0500500500" : KontoNr = "0005127006"

                ' Without a match, KontoNr keeps exactly the value it came in with, and the False
                ' result tells the caller to go on with its normal handling.
                Case Else : FoundResult = False

            End Select

            ' The result only says whether the pair was found; it does not say whether the
            ' rewritten number passes any check-digit test.
            Return FoundResult

        End Function

#End Region

    End Class


End Class
