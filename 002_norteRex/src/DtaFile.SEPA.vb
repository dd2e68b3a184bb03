' Builds SEPA payment files as XML text, buffering output in a StringBuilder and appending it to a
' UTF-8 file without a byte-order mark. CreateFile must run first: it resets per-file state, seeds
' the payment-information lists and empties the target file. The FileInit overloads fill in
' default arguments and delegate onward, and WriteXml collects fragments and flushes them when
' forced or at every nonzero multiple of 1000 counted records. XmlFormat chooses a schema
' generation that SetPainVersion turns into pain.001 (credit transfer) and pain.008 (direct debit)
' message identifiers. Text property setters pass values through MakeASCII, so what is stored is
' already restricted to the permitted characters and lengths.
Imports System.Xml
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports System.Runtime.InteropServices

Partial Public Class DtaFile

#Region "Sepa"

    'Übergeordnete SEPA Klasse
    Partial Public Class SEPA

        ''' <summary>
        ''' Target path; when empty, output stays in _XMLData and WriteXml never touches disk.
        ''' CreateFile clears it when the file cannot be created.
        ''' </summary>
        Private _Filename As String = "" 'Dateiname
        ''' <summary>
        ''' UTF-8 without a byte-order mark, used both when CreateFile empties the file and when
        ''' WriteXml appends to it.
        ''' </summary>
        Private _Encoding As New Text.UTF8Encoding(False) 'Zeichencodierung
        Private PaymentKind As String = ""
        Private _InitgPtyName As String = ""
        Private _MsgId As String = ""
        Private LocalInstrumentCode As String = ""
        ''' <summary>
        ''' True here, False after the constructor, and True again after CreateFile, so a caller's
        ''' own value must be set after CreateFile.
        ''' </summary>
        Private _BatchBooking As Boolean = True
        Private _RealTime As Boolean = False
        Private _SeqType As String = ""
        Private _InstrPrty As SEPAInstrPrty = SEPAInstrPrty.NORM
        Private _InitgPtyPrvtId As String = "" 'Auftraggeber ID (Alt)
        Private _InitgPtyOrgId As String = "" 'Auftraggeber ID (Neu)
        Private _ServiceLevelCode As String = "SEPA"
        Private _serviceLevel As String = "SEPA"

        ''' <summary>
        ''' Per-payment-information lists; CreateFile replaces all of them with new lists and seeds
        ''' the ID, execution date and execution time lists with one entry for the first block.
        ''' </summary>
        Private PaymentInfoIds As List(Of String)
        Private _ExctnDate As List(Of String)
        Private _ExctnTime As List(Of String)
        Private CreditorIds As List(Of String)
        Private _DebKredName As List(Of String)
        Private _DebKredBIC As List(Of String)
        Private _DebKredIBAN As List(Of String)
        Private _PmtSeqType As List(Of String)
        Private _PmtSumDaten As List(Of Integer)
        Private _PmtSumBetrag As List(Of Double)

        Private _PurposeCode As String = "" 'Verwendungszweck-Code

        Private _InstrId As String = "" 'VW-Code (PAIN8)
        Private _OrigCdtrName As String = "" 'Name Gläubiger (PAIN8)
        Private _OrigCdtrId As String = "" 'Gläubiger ID (PAIN8)
        Private _OrigMndtId As String = "" 'Mandates ID (PAIN8)
        Private _OrigDbtrIBAN As String = "" 'Schuldner IBAN (PAIN8)
        Private _OrigDbtrBIC As String = "" 'Schuldner BIC (PAIN8)

        Private _UltmtDbtr As String = ""
        Private _UltmtCdtr As String = ""

        Private _PostalAdrCountry As String = ""
        Private _PostalAdrLine1 As String = ""
        Private _PostalAdrLine2 As String = ""
        Private _PostalAdrTown As String = ""
        Private _PostalAdrPostCode As String = ""
        Private _PostalAdrStreet = ""

        Private _PmtInfCount As Integer = 0
        ''' <summary>
        ''' Record counter read by WriteXml: a nonzero multiple of 1000 triggers a flush of the
        ''' buffer to disk.
        ''' </summary>
        Private _SumDaten As Integer = 0
        Private _SumBetrag As Double = 0.0
        Private _SumDatenLast As Integer = 0
        Private _SumBetragLast As Double = 0
        Private _painVersion1 As String = ""
        Private _painVersion8 As String = ""

        ''' <summary>
        ''' Only a starting value; the constructor resolves UseDefault through the XmlFormat setter.
        ''' </summary>
        Private _SEPAFormat As SEPAFormat = SEPAFormat.UseDefault
        Private _SkipIncorrectData As Boolean = True 'überspringe inkorrekte IBANs/BICs
        Private _IBANOnly As Boolean = False 'BIC leer lassen

        ''' <summary>
        ''' When True, AddSpace and AddCrLf contribute nothing, giving output without indentation or
        ''' line breaks.
        ''' </summary>
        Private _CompressXml As Boolean = True 'Kein CRLF und SPACES für Ausgabedatei
        ''' <summary>
        ''' Read by MakeASCII at the moment a setter runs; values stored earlier are not re-encoded
        ''' when this flag changes.
        ''' </summary>
        Private _AllowSpecialChars As Boolean = False 'Sonderzeichen (z.B. deutsche Umlaute) zulassen
        Private _HTMLExportFormat As Integer = 0 'Export Format für HTML Trennzeichen etc.

        Private _FileInitOk As Boolean = False
        Private _FileEndOk As Boolean = False
        ''' <summary>
        ''' Output buffer; stays Nothing until CreateFile, and WriteXml replaces it with a fresh
        ''' builder after each flush.
        ''' </summary>
        Private _XMLData As StringBuilder = Nothing
        Private _ErrCode As renvefenDTAErrCode = renvefenDTAErrCode.ErrorNone 'Fehlercode

        ''' <summary>
        ''' Goes through the XmlFormat setter rather than the field so its version rules and
        ''' SetPainVersion apply at construction, then clears the original-mandate and purpose
        ''' fields.
        ''' </summary>
        Public Sub New()
            ' When bInit is False a DtaFile is constructed; the instance is not kept.
            If Not bInit Then
                Dim initDta As New DtaFile()
            End If
            XmlFormat = SEPAFormat.UseDefault
            _BatchBooking = False
            _OrigCdtrId = ""
            _OrigCdtrName = ""
            _OrigDbtrBIC = ""
            _OrigDbtrIBAN = ""
            _OrigMndtId = ""
            _PurposeCode = ""
        End Sub

#Region "Private Funktionen für Sepa"

        ''' <summary>
        ''' Maps the resolved _SEPAFormat to ISO 20022 message identifiers: pain.001 for credit
        ''' transfers, pain.008 for direct debits. RB6 and any unlisted value share the v30
        ''' identifiers.
        ''' </summary>
        Private Sub SetPainVersion()
            Select Case _SEPAFormat
                Case SEPAFormat.v37
                    _painVersion1 = "pain.001.001.09"
                    _painVersion8 = "pain.008.001.08"
                Case SEPAFormat.v30
                    _painVersion1 = "pain.001.001.03"
                    _painVersion8 = "pain.008.001.02"
                Case SEPAFormat.v27
                    _painVersion1 = "pain.001.003.03"
                    _painVersion8 = "pain.008.003.02"
                Case SEPAFormat.v25
                    _painVersion1 = "pain.001.002.03"
                    _painVersion8 = "pain.008.002.02"
                Case SEPAFormat.RB6
                    _painVersion1 = "pain.001.001.03"
                    _painVersion8 = "pain.008.001.02"
                Case Else
                    _painVersion1 = "pain.001.001.03"
                    _painVersion8 = "pain.008.001.02"
            End Select
        End Sub

        'Schreibt Daten in die Ausgabedatei
        Private Function WriteXml(ByVal sXml As String, ByVal bForceWriteData As Boolean) As Boolean
            ' Buffers the fragment and writes only when a filename exists and either the caller
            ' forces it or the record count is a nonzero multiple of 1000; at _SumDaten 2000 a
            ' call flushes, at 2001 it only buffers. An exception, such as a Nothing fragment or a
            ' buffer CreateFile never created, returns False with ErrorSEPAWriteData.
            Try
                If sXml.Length > 0 Then _XMLData.Append(sXml)
                If Not String.IsNullOrEmpty(_Filename) Then
                    If bForceWriteData OrElse (_SumDaten > 0 AndAlso _SumDaten Mod 1000 = 0) Then
                        System.IO.File.AppendAllText(_Filename, _XMLData.ToString, _Encoding)
                        ' A fresh builder after each append keeps the same text from being written
                        ' twice.
                        _XMLData = New Text.StringBuilder
                    End If
                End If
                _ErrCode = renvefenDTAErrCode.ErrorNone
                Return True
            Catch ex As Exception
                _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
                Return False
            End Try
        End Function

        'Funktion fügt ggf. SPACE hinzu
        Private Function AddSpace(ByVal Count As Integer) As String
            ' Supplies indentation for the generated XML: Count spaces only when output is
            ' uncompressed.
            If _CompressXml Then
                Return ""
            Else
                Return Space(Count)
            End If
        End Function

        'Funktion fügt ggf. CRLF hinzu
        Private Function AddCrLf() As String
            ' Companion to AddSpace; returns CRLF only for uncompressed output.
            If _CompressXml Then
                Return ""
            Else
                Return vbCrLf
            End If
        End Function

        'Funktion ersetzt kritische Zeichen durch ASCII
        Private Function MakeASCII(ByVal Buffer As String, Optional ByVal AllowSpace As Boolean = True, Optional MaxLen As Integer = 0, Optional bUTF8 As Boolean = True) As String
            ' Sanitizes text in stages: optional German transliteration, accent stripping, slash
            ' cleanup, a per-character whitelist, optional space removal, truncation to MaxLen (0
            ' means none), then optional ampersand escaping. With _AllowSpecialChars False,
            ' 'Müller & Co_KG' becomes 'Mueller + Co-KG', or 'Mueller+Co-KG' when AllowSpace is
            ' False. Empty or Nothing input returns an empty string.
            Dim c As Integer
            Dim s As String
            Dim tmp As String = ""

            If Not String.IsNullOrEmpty(Buffer) Then
                ' German letters are transliterated and & becomes + unless both bUTF8 and
                ' _AllowSpecialChars are True; callers passing bUTF8 False always get the
                ' transliterated form.
                If Not bUTF8 OrElse Not _AllowSpecialChars Then
                    Buffer = Buffer.Replace("Ä", "Ae")
                    Buffer = Buffer.Replace("Ö", "Oe")
                    Buffer = Buffer.Replace("Ü", "Ue")
                    Buffer = Buffer.Replace("ß", "ss")
                    Buffer = Buffer.Replace("ä", "ae")
                    Buffer = Buffer.Replace("ö", "oe")
                    Buffer = Buffer.Replace("ü", "ue")
                    Buffer = Buffer.Replace("&", "+")
                End If
                Buffer = Buffer.Replace("Á", "A")
                Buffer = Buffer.Replace("À", "A")
                Buffer = Buffer.Replace("Â", "A")
                Buffer = Buffer.Replace("É", "E")
                Buffer = Buffer.Replace("È", "E")
                Buffer = Buffer.Replace("Ê", "E")
                Buffer = Buffer.Replace("Í", "I")
                Buffer = Buffer.Replace("Ì", "I")
                Buffer = Buffer.Replace("Î", "I")
                Buffer = Buffer.Replace("Ó", "O")
                Buffer = Buffer.Replace("Ò", "O")
                Buffer = Buffer.Replace("Ô", "O")
                Buffer = Buffer.Replace("Ú", "U")
                Buffer = Buffer.Replace("Ù", "U")
                Buffer = Buffer.Replace("Û", "U")
                Buffer = Buffer.Replace("á", "a")
                Buffer = Buffer.Replace("à", "a")
                Buffer = Buffer.Replace("â", "a")
                Buffer = Buffer.Replace("é", "e")
                Buffer = Buffer.Replace("è", "e")
                Buffer = Buffer.Replace("ê", "e")
                Buffer = Buffer.Replace("í", "i")
                Buffer = Buffer.Replace("ì", "i")
                Buffer = Buffer.Replace("î", "i")
                Buffer = Buffer.Replace("ó", "o")
                Buffer = Buffer.Replace("ò", "o")
                Buffer = Buffer.Replace("ô", "o")
                Buffer = Buffer.Replace("ú", "u")
                Buffer = Buffer.Replace("ù", "u")
                Buffer = Buffer.Replace("û", "u")
                Buffer = Buffer.Replace("ń", "n")
                ' Underscore is turned into a hyphen before the whitelist, which would otherwise
                ' replace it with a dot.
                Buffer = Buffer.Replace("_", "-")
                If Not AllowSpace Then
                    Buffer = Buffer.Replace(" ", "")
                End If
                ' Leading and trailing slashes are removed and doubled ones collapsed, so '/a//b/'
                ' becomes 'a/b'.
                Buffer = Buffer.Trim("/"c)
                Buffer = Buffer.Replace("//", "/")
                ' Each character is kept, mapped or replaced with '.' according to its Asc code;
                ' '#' or '@', for example, become '.'.
                For i As Integer = 0 To Buffer.Length - 1
                    c = Asc(Buffer.Substring(i, 1))
                    Select Case c
                        Case 48 To 57 : s = Chr(c) '0 bis 9 
                        Case 65 To 90, 97 To 122 : s = Chr(c) 'A bis Z a und bis z
                        Case 32, 39, 40, 41, 46, 44, 45, 43, 47, 58, 63 : s = Chr(c) 'Space, Apostroph, Klammern, Punkt, Komma, Bindestrich, Plus, Schrägstrich, Doppelpunkt und ?
                        Case 160 : s = " " 'Nbsp
                        Case 196, 214, 220, 228, 246, 252, 223, 38 : s = Chr(c) 'Ä Ö Ü ä ö ü & ß
                        Case Else
                            s = "." 'Alle anderen Zeichen werden ersetzt
                    End Select
                    tmp &= s
                Next
                Buffer = tmp
                ' Removing spaces again also drops the spaces produced from non-breaking spaces
                ' inside the loop.
                If Not AllowSpace Then
                    Buffer = Buffer.Replace(" ", "")
                End If
                If MaxLen > 0 Then
                    Buffer = Left(Buffer, MaxLen)
                End If
                ' With special characters allowed, & survived the loop, so it is escaped for XML
                ' here; in the other mode it was already turned into +.
                If bUTF8 And _AllowSpecialChars Then
                    Buffer = Buffer.Replace("&", "&amp;")
                End If
                Return Buffer
            Else
                Return ""
            End If
        End Function

        ''' <summary>
        ''' Returns the direct-debit sequence code for FRST, RCUR and FNAL; any other value yields
        ''' sDefault, or OOFF when sDefault is empty, so GetSeqType(other, "") gives "OOFF".
        ''' </summary>
        Private Function GetSeqType(ByVal SeqType As SEPASeqType, ByVal sDefault As String) As String
            If String.IsNullOrEmpty(sDefault) Then sDefault = "OOFF"
            Dim res As String = sDefault
            Select Case SeqType
                Case SEPASeqType.FRST : res = "FRST"
                Case SEPASeqType.RCUR : res = "RCUR"
                Case SEPASeqType.FNAL : res = "FNAL"
            End Select
            Return res
        End Function

        Private Function GetCurrentDateTime() As String
            ' The current time is converted to UTC, so the literal Z suffix matches it.
            Dim du As DateTime = DateTime.Now.ToUniversalTime()
            ' Components are joined as year-month-dayThour:minute:second with a fixed .000Z
            ' fraction; each passes through FillString with width 4 or 2 and '0' as filler.
            Return FillString(CStr(du.Year), 4, "0", Ausrichtung.Rechts) & "-" & FillString(CStr(du.Month), 2, "0", Ausrichtung.Rechts) & "-" & FillString(CStr(du.Day), 2, "0", Ausrichtung.Rechts) & "T" & FillString(CStr(du.Hour), 2, "0", Ausrichtung.Rechts) & ":" & FillString(CStr(du.Minute), 2, "0", Ausrichtung.Rechts) & ":" & FillString(CStr(du.Second), 2, "0", Ausrichtung.Rechts) & ".000Z"
        End Function

#End Region

#Region "Properties"

        'Fehlercode
        Public ReadOnly Property ErrCode As renvefenDTAErrCode
            Get
                Return _ErrCode
            End Get
        End Property

        'Xml Format
        Public Property XmlFormat As SEPAFormat
            Get
                Return _SEPAFormat
            End Get
            Set(ByVal Value As SEPAFormat)
                ' The first two rules can overwrite the requested value: RB6 falls back to
                ' UseDefault when IsProVersion is False, and with _DllVersion below 3, UseDefault
                ' and formats above v27 other than RB6 become v27. And binds tighter than Or, so
                ' the second condition reads UseDefault Or (above v27 And not RB6).
                If Not IsProVersion And Value = SEPAFormat.RB6 Then Value = SEPAFormat.UseDefault
                If _DllVersion < 3 AndAlso (Value = SEPAFormat.UseDefault Or Value > SEPAFormat.v27 And Value <> SEPAFormat.RB6) Then
                    Value = SEPAFormat.v27
                End If
                _SEPAFormat = Value
                Select Case _SEPAFormat
                    Case SEPAFormat.UseDefault
                        ' UseDefault is resolved by comparing today's date as yyyyMMdd text with a
                        ' fixed cutoff; that format sorts like the calendar, so v37 is chosen on
                        ' or after the cutoff and v30 before it.
                        If DateTime.Now.ToString("yyyyMMdd") >= "20240317" Then
                            _SEPAFormat = SEPAFormat.v37
                        Else
                            _SEPAFormat = SEPAFormat.v30
                        End If
                    ' Explicitly chosen formats are kept as resolved above.
                    Case SEPAFormat.v25
                    Case SEPAFormat.v27
                    Case SEPAFormat.v30
                    Case SEPAFormat.RB6
                End Select
                ' The pain identifiers are refreshed on every set so they always follow the final
                ' format.
                SetPainVersion()
            End Set
        End Property

        Public Property AllowSpecialChars As Boolean
            Get
                Return _AllowSpecialChars
            End Get
            Set(ByVal Value As Boolean)
                _AllowSpecialChars = Value
            End Set
        End Property

        Public Property HTMLExportFormat As Integer
            Get
                Return _HTMLExportFormat
            End Get
            Set(ByVal Value As Integer)
                _HTMLExportFormat = Value
            End Set
        End Property

        'Sammelbuchung
        Public Property BatchBooking As Boolean
            Get
                Return _BatchBooking
            End Get
            Set(ByVal Value As Boolean)
                _BatchBooking = Value
            End Set
        End Property

        'Komprimierte XML Ausgabedatei
        Public Property CompressXml As Boolean
            Get
                Return _CompressXml
            End Get
            Set(ByVal Value As Boolean)
                _CompressXml = Value
            End Set
        End Property

        Public Property InstrPrty As SEPAInstrPrty
            Get
                Return _InstrPrty
            End Get
            Set(ByVal Value As SEPAInstrPrty)
                _InstrPrty = Value
            End Set
        End Property

        Public Property InitgPtyOrgId As String
            Get
                Return _InitgPtyOrgId
            End Get
            Set(ByVal Value As String)
                ' Stored sanitized and cut to 35 characters, with spaces kept.
                _InitgPtyOrgId = MakeASCII(Value, True, 35)
            End Set
        End Property

        Public Property InitgPtyPrvtId As String
            Get
                Return _InitgPtyPrvtId
            End Get
            Set(ByVal Value As String)
                _InitgPtyPrvtId = MakeASCII(Value, True, 35)
            End Set
        End Property

        Public Property InstrId As String
            Get
                Return _InstrId
            End Get
            Set(ByVal Value As String)
                ' Spaces are removed and the value is cut to 35 characters.
                _InstrId = MakeASCII(Value, False, 35)
            End Set
        End Property

        Public Property OrigCdtrName As String
            Get
                Return _OrigCdtrName
            End Get
            Set(ByVal Value As String)
                If String.IsNullOrEmpty(Value) Then Value = ""
                ' Nothing is turned into an empty string first; the result is limited to 70
                ' characters with spaces kept.
                _OrigCdtrName = MakeASCII(Value, True, 70)
            End Set
        End Property

        Public Property OrigCdtrId As String
            Get
                Return _OrigCdtrId
            End Get
            Set(ByVal Value As String)
                If String.IsNullOrEmpty(Value) Then Value = ""
                ' Only uppercased; no character filtering or length limit applies.
                _OrigCdtrId = Value.ToUpper
            End Set
        End Property

        Public WriteOnly Property OrigMndtId As String
            Set(ByVal Value As String)
                If String.IsNullOrEmpty(Value) Then Value = ""
                ' Branches on the format current at set time, so XmlFormat must be set first: v30
                ' keeps spaces, other formats strip them. Passing bUTF8 False always
                ' transliterates umlauts and never escapes &.
                If _SEPAFormat = SEPAFormat.v30 Then
                    _OrigMndtId = MakeASCII(Value, True, 35, False)
                Else
                    _OrigMndtId = MakeASCII(Value, False, 35, False)
                End If
            End Set
        End Property

        Public WriteOnly Property OrigDbtrIBAN As String
            Set(ByVal Value As String)
                ' Uppercased with spaces removed, so 'ab12 cd' becomes 'AB12CD'; nothing else is
                ' checked.
                If String.IsNullOrEmpty(Value) Then Value = "" Else Value = Value.ToUpper.Replace(" ", "")
                _OrigDbtrIBAN = Value
            End Set
        End Property

        Public WriteOnly Property OrigDbtrBIC As String
            Set(ByVal Value As String)
                If String.IsNullOrEmpty(Value) Then Value = ""
                _OrigDbtrBIC = Value.ToUpper
            End Set
        End Property

        Public Property PostalAdrCountry As String
            Get
                Return _PostalAdrCountry
            End Get
            Set(ByVal Value As String)
                ' Cut to two characters before uppercasing, so 'Deutschland' becomes 'DE'.
                _PostalAdrCountry = MakeASCII(Value, True, 2, False).ToUpper
            End Set
        End Property

        Public Property PostalAdrLine1 As String
            Get
                Return _PostalAdrLine1
            End Get
            Set(ByVal Value As String)
                _PostalAdrLine1 = MakeASCII(Value, True, 70)
            End Set
        End Property

        Public Property PostalAdrLine2 As String
            Get
                Return _PostalAdrLine2
            End Get
            Set(ByVal Value As String)
                _PostalAdrLine2 = MakeASCII(Value, True, 70)
            End Set
        End Property

        Public Property PostalAdrPostCode As String
            Get
                Return _PostalAdrPostCode
            End Get
            Set(ByVal Value As String)
                ' MaxLen 0 means no length limit, as for street and town below.
                _PostalAdrPostCode = MakeASCII(Value, True, 0)
            End Set
        End Property

        Public Property PostalAdrStreet As String
            Get
                Return _PostalAdrStreet
            End Get
            Set(ByVal Value As String)
                _PostalAdrStreet = MakeASCII(Value, True, 0)
            End Set
        End Property
        Public Property PostalAdrTown As String
            Get
                Return _PostalAdrTown
            End Get
            Set(ByVal Value As String)
                _PostalAdrTown = MakeASCII(Value, True, 0)
            End Set
        End Property

        'Verwendungszweck Code
        Public Property PurposeCode As String
            Get
                Return _PurposeCode
            End Get
            Set(ByVal Value As String)
                If String.IsNullOrEmpty(Value) Then Value = ""
                ' Stored as given, apart from Nothing becoming an empty string.
                _PurposeCode = Value
            End Set
        End Property

        Public WriteOnly Property UltmtDbtr As String
            Set(ByVal Value As String)
                If String.IsNullOrEmpty(Value) Then Value = ""
                ' Sanitized and limited to 70 characters with spaces kept, as is UltmtCdtr.
                _UltmtDbtr = MakeASCII(Value, True, 70)
            End Set
        End Property

        Public WriteOnly Property UltmtCdtr As String
            Set(ByVal Value As String)
                If String.IsNullOrEmpty(Value) Then Value = ""
                _UltmtCdtr = MakeASCII(Value, True, 70)
            End Set
        End Property

        Public Property ServiceLevelCd As String
            Get
                Return _ServiceLevelCode
            End Get
            Set(ByVal Value As String)
                ' Stored without any sanitizing.
                _ServiceLevelCode = Value
            End Set
        End Property

        'Echtzeitüberweisung
        Public Property RealTime As Boolean
            Get
                Return _RealTime
            End Get
            Set(ByVal Value As Boolean)
                _RealTime = Value
            End Set
        End Property

#End Region

#Region "Public Funktionen"

        'Create XML Datei und XML File Header schreiben
        Function CreateFile(ByVal Filename As String) As Boolean
            ' Delegates with no reference and Nothing as date, which for DateTime is MinValue and
            ' so selects today's date in the full overload.
            Return CreateFile(Filename, "", Nothing)
        End Function

        Function CreateFile(ByVal Filename As String, ByVal RefId As String) As Boolean
            Return CreateFile(Filename, RefId, Nothing)
        End Function

        ''' <summary>
        ''' Starts a new file: resets per-file state and counters, seeds the first
        ''' payment-information entry and creates or empties the target. BatchBooking, RealTime,
        ''' InstrPrty and the original-mandate and ultimate-party fields are reset here, so callers
        ''' must set them after this call.
        ''' </summary>
        Function CreateFile(ByVal Filename As String, ByVal RefId As String, ByVal Datum As DateTime) As Boolean
            SetPainVersion()
            _FileInitOk = False
            _FileEndOk = False
            If IsDemoVersion Then ShowLicenseMsg(1)
            ' When NoLicense is True, this returns False with ErrorLicense after only the pain
            ' identifiers and the init/end flags were refreshed; the buffer and lists keep their
            ' previous contents.
            If NoLicense Then
                _ErrCode = renvefenDTAErrCode.ErrorLicense
                Return False
            End If
            _Filename = Filename
            _XMLData = New Text.StringBuilder
            PaymentKind = ""
            _OrigCdtrName = ""
            _OrigCdtrId = ""
            _OrigDbtrBIC = ""
            _OrigDbtrIBAN = ""
            _OrigMndtId = ""
            _UltmtDbtr = ""
            _UltmtCdtr = ""
            _PmtInfCount = 0
            PaymentInfoIds = New List(Of String)
            _ExctnDate = New List(Of String)
            _ExctnTime = New List(Of String)
            CreditorIds = New List(Of String)
            _DebKredName = New List(Of String)
            _DebKredBIC = New List(Of String)
            _DebKredIBAN = New List(Of String)
            _PmtSeqType = New List(Of String)
            _PmtSumDaten = New List(Of Integer)
            _PmtSumBetrag = New List(Of Double)
            _BatchBooking = True
            _RealTime = False
            _InstrPrty = SEPAInstrPrty.NORM
            ' The reference becomes the first payment-information ID: spaces removed, cut to 35
            ' characters, umlauts always transliterated.
            PaymentInfoIds.Add(MakeASCII(RefId, False, 35, False))
            ' A date before the year 2000, including Nothing, falls back to the local current date
            ' with no time.
            If Datum.Year < 2000 Then
                _ExctnDate.Add(DateTime.Now.ToString("yyyy-MM-dd"))
                _ExctnTime.Add("")
            Else
                _ExctnDate.Add(Datum.ToString("yyyy-MM-dd"))
                ' A time is recorded only when hour and minute are not both zero: 14:30 gives
                ' '14:30', 00:00 gives ''.
                If Datum.Hour = 0 And Datum.Minute = 0 Then
                    _ExctnTime.Add("")
                Else
                    _ExctnTime.Add(Datum.ToString("HH:mm"))
                End If
            End If
            _SumDaten = 0
            _SumBetrag = 0.0
            _SumDatenLast = 0
            _SumBetragLast = 0.0
            If Not String.IsNullOrEmpty(_Filename) Then
                Try
                    ' Writing empty text creates or empties the file so later appends start from
                    ' nothing.
                    System.IO.File.WriteAllText(_Filename, "", _Encoding)
                    Return True
                Catch ex As Exception
                    ' On failure _Filename is cleared, so WriteXml keeps everything in memory
                    ' instead of retrying the path.
                    _Filename = ""
                    _ErrCode = renvefenDTAErrCode.ErrorSEPAFileOpen
                    Return False
                End Try
            Else
                ' Without a filename the call succeeds and output stays buffered in _XMLData.
                Return True
            End If
        End Function

        Function FileInit(ByVal Kz As String, ByVal Name As String, ByVal KtoInh As String,
                            ByVal IBAN As String, ByVal BIC As String) As Boolean

            ' Fills RefId with an empty string and Datum with Nothing, which is DateTime.MinValue.
            Return FileInit(Kz, Name, KtoInh, IBAN, BIC, "", Nothing)

        End Function

        Function FileInit(ByVal Kz As String, ByVal Name As String, ByVal KtoInh As String,
                            ByVal IBAN As String, ByVal BIC As String, ByVal RefId As String,
                            ByVal Datum As DateTime) As Boolean

            ' Adds defaults: empty creditor ID, CORE local instrument and FRST sequence type.
            Return FileInit(Kz, Name, KtoInh, IBAN, BIC, RefId, Datum, "", SEPACode.CORE, SEPASeqType.FRST)

        End Function

        Function FileInit(ByVal Kz As String, ByVal Name As String, ByVal KtoInh As String,
                            ByVal IBAN As String, ByVal BIC As String, ByVal CdtrId As String,
                            ByVal LcCode As SEPACode, ByVal SeqType As SEPASeqType) As Boolean

            ' Adds an empty reference and a MinValue date, so the current date is used.
            Return FileInit(Kz, Name, KtoInh, IBAN, BIC, "", Nothing, CdtrId, LcCode, SeqType)

        End Function

#End Region

    End Class

#End Region

End Class
