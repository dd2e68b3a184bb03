' Validates IBANs by country length, character set and the modulo-97 checksum, and checks card
' numbers with a Luhn variant. Also manages the licensing state that the check methods in DtaFile
' consult. The constructors run DoInit, which uses CheckKey to decide whether the component is
' licensed, Pro or demo. Because these flags are Shared, one initialisation governs every
' instance. The BLZ region reports whether a bank code has a resource record and returns the date
' string stored with that data.
Imports System.Text

Partial Public Class DtaFile
    Implements IDisposable

#Region "Support IBAN"
    Private Function CheckLuhn(ByVal Number As String) As Boolean
        ' modifizierter Luhn-Algorithmus (Mod10) 
        Dim d As Integer
        Dim cv, i As Integer
        Dim n As Integer

        Number = MakeNumeric(Number)

        If (Number.Length > 0) Then
            d = Number.Length

            ' cv makes doubling start at the second digit from the right, whatever the length. For
            ' example, "18" gives cv = 0: the 1 doubles to 2, then 8 is added for a total of 10,
            ' which passes.
            cv = d Mod 2
            n = 0

            For i = 0 To d - 1
                ' Reusing d for the digit does not shorten the loop, because a For loop evaluates
                ' its upper bound d - 1 once, before the first pass.
                d = Val(Number.Substring(i, 1))
                If i Mod 2 = cv Then d = d * 2
                If d > 9 Then d = d - 9
                n = n + d
            Next

            CheckLuhn = (n Mod 10 = 0)
        Else
            CheckLuhn = False
        End If
    End Function

    Friend Shared Function SetIBAN(ByVal IBAN As String) As String
        Dim s, s2 As String
        Dim i, n As Integer

        ' The value returned on success is this normalised form, without spaces and in upper case,
        ' not the caller's input.
        IBAN = IBAN.Replace(" ", "").ToUpper

        If IBAN.Length < 5 Then
            SetIBAN = ""
            Exit Function
        End If

        ' A leading "@" passes this test but fails the character check further down.
        If AscW(IBAN.Substring(0, 1)) < 64 OrElse AscW(IBAN.Substring(0, 1)) > 90 OrElse AscW(IBAN.Substring(1, 1)) < 64 OrElse AscW(IBAN.Substring(1, 1)) > 90 Then
            SetIBAN = ""
            Exit Function
        End If

        If Not IsNumeric(IBAN.Substring(2, 2)) Then
            SetIBAN = ""
            Exit Function
        End If

        s = Left(IBAN, 2)
        ' Countries not in this table skip the length test and go straight to the character and
        ' checksum tests.
        Select Case s
            Case "DE", "IE", "BG", "GB"
                If IBAN.Length <> 22 Then SetIBAN = "" : Exit Function
            Case "MT"
                If IBAN.Length <> 31 Then SetIBAN = "" : Exit Function
            Case "CY", "PL", "HU"
                If IBAN.Length <> 28 Then SetIBAN = "" : Exit Function
            Case "FR", "GR", "IT", "MC"
                If IBAN.Length <> 27 Then SetIBAN = "" : Exit Function
            Case "IS"
                If IBAN.Length <> 26 Then SetIBAN = "" : Exit Function
            Case "PT"
                If IBAN.Length <> 25 Then SetIBAN = "" : Exit Function
            Case "SK", "RO", "CZ", "ES", "AD", "SE"
                If IBAN.Length <> 24 Then SetIBAN = "" : Exit Function
            Case "GI"
                If IBAN.Length <> 23 Then SetIBAN = "" : Exit Function
            Case "CH", "LV", "LI"
                If IBAN.Length <> 21 Then SetIBAN = "" : Exit Function
            Case "EE", "AT", "LU", "LT"
                If IBAN.Length <> 20 Then SetIBAN = "" : Exit Function
            Case "FI", "NL", "DK"
                If IBAN.Length <> 18 Then SetIBAN = "" : Exit Function
            Case "SI"
                If IBAN.Length <> 19 Then SetIBAN = "" : Exit Function
            Case "BE"
                If IBAN.Length <> 16 Then SetIBAN = "" : Exit Function
            Case "NO"
                If IBAN.Length <> 15 Then SetIBAN = "" : Exit Function
        End Select

        If Left(IBAN, 2) = "DE" Then
            If IBAN.Length <> 22 Then SetIBAN = "" : Exit Function
        End If

        For i = 0 To IBAN.Length - 1
            n = AscW(IBAN.Substring(i, 1))
            If (n < 65 OrElse n > 90) AndAlso (n < 48 OrElse n > 57) Then SetIBAN = "" : Exit Function
        Next

        ' Moves the country code and check digits to the end and turns letters into 10 to 35. For
        ' example, "DE12" followed by "3456" becomes "3456131412", which must leave 1 modulo 97.
        s2 = IBAN.Substring(4) & IBAN.Substring(0, 4)

        For i = 65 To 90
            s2 = s2.Replace(ChrW(i), i - 64 + 9)
        Next

        If ModuloBig(s2, 97) = 1 Then
            SetIBAN = IBAN
        Else
            SetIBAN = ""
        End If

    End Function
#End Region

#Region "Licensing"
    ''' <summary>
    ''' Records that DoInit has run; the parameterless constructors of DtaFile and BlzItem use it to
    ''' initialise only once.
    ''' </summary>
    Private Shared bInit As Boolean = False
    Private Shared IsDemoVersion As Boolean = True
    Private Shared IsProVersion As Boolean = True
    Private Shared _DllVersion As Integer = 4
    ''' <summary>
    ''' Until a key is accepted, NoLicense stays True, so licence-gated checks return False with
    ''' ErrorLicense.
    ''' </summary>
    Private Shared _NoLicense As Boolean = True

    Private Shared Sub ShowLicenseMsg()
        ShowLicenseMsg(0)
    End Sub

    ''' <summary>
    ''' Action 1 appends a warning that files made with the test version contain sample data. The
    ''' message box blocks until the user closes it.
    ''' </summary>
    Private Shared Sub ShowLicenseMsg(ByVal Action As Integer)
        Dim s As String = ""

        s = "renvefen.Dta(.NET) - Unregistrierte Testversion!" & vbCrLf & vbCrLf &
            "Copyright ©2011-" & Now.Year.ToString & " Muster Software, Erika Beispiel." & vbCrLf & vbCrLf &
            "Dies ist eine unregistrierten Testversion von renvefen.Dta für .NET" & vbCrLf &
            "Um die Komponente dauerhaft einsetzen zu können, müssen Sie eine Lizenz erwerben!" & vbCrLf & vbCrLf &
            "Weitere Infos unter: http://www.vendor.example"
        Select Case Action
            Case 1
                s += vbCrLf & vbCrLf &
                    "+++ ACHTUNG! WICHTIGER HINWEIS +++" & vbCrLf &
                    "Die mit der Testversion erstellten SEPA-Datei enthält Musterdaten (Empfänger/Auftraggeber/Verwendungszweck)"
        End Select

        MsgBox(s, MsgBoxStyle.Exclamation, "renvefen.Dta Testversion")
    End Sub

    Private Shared Sub ShowOutOfDateMsg()

    End Sub

    Private Sub DoInit(ByVal Key As String)
        Dim bOk As Boolean = False

        ' An empty key leaves the flags as they are. With the defaults that means unlicensed and
        ' in demo mode, so the message is shown.
        If Not String.IsNullOrEmpty(Key) Then

            ' "DEMO" counts as accepted: it clears NoLicense but keeps the demo flag, so the
            ' message still appears.
            If Key = "DEMO" Then
                _DllVersion = 4
                IsProVersion = True
                IsDemoVersion = True
                bOk = True
            Else
                ' The first pattern enables the Pro version. The second grants a licence without
                ' Pro, so methods that test IsProVersion return ErrorLicenseVersion.
                If CheckKey(Key, 4, 9, 1) Then
                    bOk = True
                    _DllVersion = 4
                    IsProVersion = True
                ElseIf CheckKey(Key, 5, 2, 6) Then
                    bOk = True
                    _DllVersion = 4
                    IsProVersion = False
                End If
                IsDemoVersion = Not bOk
            End If

            ' Because these fields are Shared, a later DoInit call, such as New(Key) with another
            ' key, changes the state for every instance.
            _NoLicense = Not bOk

        End If

        If IsDemoVersion Then ShowLicenseMsg()

        bInit = True
    End Sub

    Friend Shared ReadOnly Property NoLicense() As Boolean
        Get
            Return _NoLicense
        End Get
    End Property

    Private Function CheckKey(ByVal sCode As String, ByVal Mod1 As Integer, ByVal Mod2 As Integer, ByVal Mod3 As Integer) As Boolean
        Dim Check As New List(Of Integer)
        Dim LenKey As Integer

        LenKey = sCode.Length
        ' Shorter keys are padded with zeros on the left. Longer ones fail the next test, and Exit
        ' Function without a value returns False.
        sCode = sCode.PadLeft(9, "0")

        If sCode.Length <> 9 Then Exit Function
        If sCode = "000000000" Then Exit Function

        ' The padded key is split into groups of 2, 3, 2 and 2 digits. The first, third and fourth
        ' groups must be multiples of Mod1, Mod2 and Mod3.
        Check.Add(Val(sCode.Substring(0, 2)))
        Check.Add(Val(sCode.Substring(2, 3)))
        Check.Add(Val(sCode.Substring(5, 2)))
        Check.Add(Val(sCode.Substring(7, 2)))

        If Check(0) Mod Mod1 <> 0 Then Exit Function
        If Check(2) Mod Mod2 <> 0 Then Exit Function
        If Check(3) Mod Mod3 <> 0 Then Exit Function

        ' The three-digit group must equal the original key length followed by the two-digit,
        ' zero-padded Quersumme of the sum of the other three groups.
        If Check(1) = Val(LenKey.ToString & Quersumme(Check(0) + Check(2) + Check(3)).ToString.PadLeft(2, "0")) Then Return True

    End Function

#End Region

#Region "Class Handling"
    Public Sub New()
        ' Only the first parameterless construction initialises; New(Key) below runs DoInit every
        ' time.
        If Not bInit Then DoInit("")
    End Sub

    Public Sub New(ByVal Key As String)
        DoInit(Key)
    End Sub

    Private disposedValue As Boolean = False

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If

        End If
        ' Nothing here needs releasing, so disposal only records that it has happened.
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#Region "BLZ-Datei"
    Public Function BlzExists(ByVal Blz As String) As Boolean
        Dim s As String

        ' This test runs before _ErrCode is reset, and unlike the other checks there is no
        ' NoLicense test in this method.
        If Not IsProVersion Then
            _ErrCode = renvefenDTAErrCode.ErrorLicenseVersion
            Return False
        End If

        _ErrCode = renvefenDTAErrCode.ErrorNone

        Blz = MakeNumeric(Blz)

        If Blz.Length = 8 Then
            Try
                s = My.Resources.ResourceManager.GetString("DE" & Blz)
                ' ResourceManager.GetString returns Nothing for a name it does not contain, which
                ' is how an unknown bank code is detected.
                If s Is Nothing Then
                    _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
                    Return False
                End If

                Return True

            Catch ex As Exception
                _ErrCode = renvefenDTAErrCode.ErrorBlzNotFound
            End Try

        Else
            _ErrCode = renvefenDTAErrCode.ErrorBlzLen
        End If

        Return False
    End Function

    Public ReadOnly Property BlzFileDate() As String
        Get
            ' Returns Nothing if the resources hold no "_FileDate" entry.
            Return My.Resources.ResourceManager.GetString("_FileDate")
        End Get
    End Property
#End Region
End Class
