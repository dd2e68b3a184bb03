Module modBasic

    ''' <summary>
    ''' Cuts to Length, or pads with the first character of sChar: left when Pos is 0, otherwise
    ''' right. ("42", 5, "0", 0) gives "00042".
    ''' </summary>
    Function FillString(Expression As String,
                        Length As Integer,
                        sChar As String,
                        Pos As Integer) As String

        If Expression.Length() > Length Then
            Return Expression.Substring(0, Length)
        ElseIf Pos = 0 Then
            Return Expression.PadLeft(Length, CChar(sChar))
        Else
            Return Expression.PadRight(Length, CChar(sChar))
        End If

    End Function
    ''' <summary>
    ''' Keeps only ASCII digits, so "DE 12-34" gives "1234". Returns "" when there are none.
    ''' </summary>
    Function MakeNumeric(value As String) As String
        Dim strTmp As String = ""


        For i = 0 To value.Length - 1
            If "0123456789".Contains(value.Substring(i, 1)) Then
                strTmp &= value.Substring(i, 1)
            End If
        Next
        Return strTmp
    End Function

    ''' <summary>
    ''' Digit sum, so 1234 gives 10. A minus sign counts as 0.
    ''' </summary>
    Function Quersumme(nSum As Integer) As Integer
        Dim ziff, strValue As String
        Dim iStrOnly, iQuer As Integer

        'Umwandeln
        strValue = CStr(nSum)

        For iStrOnly = 0 To strValue.Length - 1
            ziff = strValue.Substring(iStrOnly, 1)
            iQuer += Val(ziff)
        Next

        Return iQuer
    End Function
    ''' <summary>
    ''' "000120" gives "120"; a string of only zeros gives "".
    ''' </summary>
    Function OhneNullen(value As String) As String
        Return value.TrimStart(Char.Parse("0"))
    End Function
    ''' <summary>
    ''' Mod Funktion für gigantische Zahl bis 20 Stellen
    ''' </summary>
    ''' <param name="ZahlString">Zahl als String, kann bis zu 20 Stellen enthalten</param>
    ''' <param name="Divisor">Zahl, mit der zu teilen ist.</param>
    ''' <returns>Restwert</returns>
    Function ModuloBig(ZahlString As String, Divisor As Integer) As Integer
        Dim i, j, x As Integer
        Dim q As Integer
        Dim z As Integer
        Dim ErgStr As String = ""

        i = 1
        j = 1

        ' The remainder z is prefixed to the next digits, so x never grows large. For "1234" mod 7
        ' the steps are 12, 53 and 44, leaving 2.
        While j <= Len(ZahlString)
            ' Eine Ziffer bzw. Ziffergruppe aus ZahlString entnehmen
            x = Val(Format(z, "0") + Mid(ZahlString, i, j - i + 1))
            If x >= Divisor Then
                ' Maßnahmen bei Dividend >= Divisor :

                q = Int(x / Divisor)
                z = x - q * Divisor   ' die nächste Ziffer bestimmen

                ErgStr &= Format(q, "0")
                i = j + 1                            ' Löschmarker verschieben
                j = i
            Else
                ' Maßnahmen bei Dividend < Divisor : 
                If ErgStr.Length > 0 Then ErgStr &= "0"
                j = j + 1
            End If

        End While

        ' Rest, also die letzte Stelle wird als Ergebnis bestimmt :
        If i <= ZahlString.Length Then
            ' Leftover digits, together with z, stayed below Divisor, so they form the remainder
            ' themselves.
            z = Val(CStr(z) + Mid(ZahlString, i))
        End If

        ' Funktion endet :
        Return z

    End Function

End Module
