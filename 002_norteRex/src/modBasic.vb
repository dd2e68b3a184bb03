''' <summary>
''' Stateless string and number helpers: fixed-width padding or truncation, digit filtering, digit
''' sums, and stripping of leading zeros. ModuloBig computes a remainder digit by digit on a number
''' given as text. None keeps state between calls.
''' </summary>
Module modBasic
    ''' <summary>
    ''' Alignment for FillString's Pos: Rechts (0) aligns right, padding on the left.
    ''' </summary>
    Public Enum Ausrichtung
        Rechts = 0
    End Enum
    ''' <summary>
    ''' Longer input is cut from the right regardless of Pos: ("123456", 3) gives "123". Pos 0 pads
    ''' on the left, so ("42", 5, "0", 0) gives "00042".
    ''' </summary>
    Public Function FillString(ByVal Expression As String, ByVal Length As Integer, ByVal sChar As String, ByVal Pos As Integer) As String
        If Expression.Length > Length Then
            FillString = Expression.Substring(0, Length)
        Else
            If Pos = 0 Then
                FillString = Expression.PadLeft(Length, sChar)
            Else
                FillString = Expression.PadRight(Length, sChar)
            End If
        End If
    End Function
    ''' <summary>
    ''' Keeps only the characters 0 to 9, so "DE 12-34" becomes "1234".
    ''' </summary>
    Public Function MakeNumeric(ByVal value As String) As String
        MakeNumeric = ""
        For i As Integer = 0 To value.Length - 1
            If "0123456789".Contains(value.Substring(i, 1)) Then
                MakeNumeric &= value.Substring(i, 1)
            End If
        Next
    End Function

    ''' <summary>
    ''' 1234 gives 10. For a negative number, Val("-") adds 0, so -12 gives 3.
    ''' </summary>
    Public Function Quersumme(ByVal nSum As Integer) As Integer
        Dim sSum As String

        sSum = CStr(nSum)

        For d As Integer = 0 To sSum.Length - 1
            Quersumme += Val(sSum.Substring(d, 1))
        Next
    End Function
    ''' <summary>
    ''' A string of only zeros, such as "000", becomes empty.
    ''' </summary>
    Public Function OhneNullen(ByVal value As String) As String
        Return value.TrimStart("0"c)
    End Function
    Public Function ModuloBig(ByVal ZahlString As String, ByVal Divisor As Integer) As Integer
        'Dieser Modulo Operator kann auch mit sehr sehr großen Zahlen arbeiten
        Dim ii As Integer, jj As Integer
        Dim ganzz As Integer, rest As Integer
        Dim Zwischenstring As String = ""

        ii = 1
        jj = 1
        ' Long division on digits: for "1234" mod 7, the steps take 12 (remainder 5), 53
        ' (remainder 4) and 44 (remainder 2), so the result is 2.
        Do While (jj <= Len(ZahlString))
            ' The previous remainder is prefixed to the next digits, which keeps Teilzahl below
            ' ten times Divisor; this is why the length of ZahlString is not limited by Integer.
            Dim Teilzahl As Integer = Val(Format(rest, "0") & Mid(ZahlString, ii, jj - ii + 1))
            If Teilzahl >= Divisor Then
                'Ganzzahlen-Quotient berechnen
                ganzz = Int(Teilzahl / Divisor)
                rest = Teilzahl - ganzz * Divisor
                Zwischenstring = Zwischenstring & Format(ganzz, "0")
                ' Bearbeiteten Ziffern abspeichern o. logischer
                ii = jj + 1
                jj = ii
            Else
                If Zwischenstring.Length > 0 Then
                    Zwischenstring &= "0"
                End If
                jj = jj + 1
            End If
        Loop
        'Restlichen String noch zur Restvariable binden bzw. es ist reinmodulo.
        If ii <= ZahlString.Length Then
            rest = Val(rest & Mid(ZahlString, ii))
        End If
        ModuloBig = rest
    End Function
End Module
