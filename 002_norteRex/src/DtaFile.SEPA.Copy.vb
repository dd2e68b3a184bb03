' Configures and starts a SEPA XML payment file through the nested SEPA class. Property setters
' normalise caller input, mostly through MakeASCII, before it is stored in shared fields.
' CreateFile must run before any payment data: it resets the per-file lists and counters, empties
' the target file and seeds the first payment-information entry. The FileInit overloads only add
' defaults and forward to the fullest overload. XML text is collected in _XMLData by WriteXml and
' appended to disk in chunks. Both the XmlFormat setter and CreateFile call SetPainVersion, so the
' message identifiers always follow the chosen format.
Option Explicit On

Imports System.IO
Imports System.Text

Partial Public Class DtaFile

    Implements IDisposable

    Partial Public Class SEPA

#Region "Declarations"

        ''' <summary>
        ''' UTF-8 without a byte-order mark. WriteXml's appends and CreateFile's truncation both use
        ''' this same instance, so the file never gains a BOM partway through.
        ''' </summary>
        Private _Encoding As New UTF8Encoding(False)

        ''' <summary>
        ''' CreateFile clears this back to "" for each new file.
        ''' </summary>
        Private _transferKind As String = ""

        'transferierte Werte:
        Private _localInstrumentCode As String = ""                    'nur Lastschrift

        'End transferierte Werte


        Private _SumBetragLast As Double = 0.0

#End Region

#Region "Constructors"

        ''' <summary>
        ''' When bInit is false, a DtaFile is constructed and then discarded; only its construction
        ''' matters here.
        ''' </summary>
        Public Sub New()

            If Not bInit Then
                Dim initDta As New DtaFile
            End If

            ' Goes through the XmlFormat setter, not the field, so the edition and DLL-version
            ' checks run, UseDefault is resolved and the pain versions are set.
            XmlFormat = SEPAFormat.UseDefault

            _BatchBooking = False

            _OrigCdtrId = ""
            _OrigCdtrName = ""
            _OrigDbtrBIC = ""
            _OrigDbtrIBAN = ""
            _OrigMndtId = ""
            _PurposeCode = ""

        End Sub

#End Region

        ''' <summary>
        ''' Maps the current format to the pain.001 (credit transfer) and pain.008 (direct debit)
        ''' identifiers. RB6 and any unlisted value get the same pair as v30.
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

                Case Else   ' v3.0
                    _painVersion1 = "pain.001.001.03"
                    _painVersion8 = "pain.008.001.02"

            End Select

        End Sub

#Region "Private Functions"

        ''' <summary>
        ''' Appends sXml to the buffer and flushes it to _Filename only when forced, or when
        ''' _SumDaten is a positive multiple of 1000. For example, 2000 flushes and 1500 does not.
        ''' With no filename the XML stays in _XMLData. Returns False and sets ErrorSEPAWriteData if
        ''' anything throws.
        ''' </summary>
        Private Function WriteXml(sXml As String, bForceWriteData As Boolean) As Boolean

            Try

                If sXml.Length > 0 Then

                    _XMLData.Append(sXml)

                End If

                If Not String.IsNullOrEmpty(_Filename) Then

                    If bForceWriteData OrElse (_SumDaten > 0 AndAlso (_SumDaten Mod 1000) = 0) Then

                        ' If this append throws, the buffer is not replaced, so the unwritten text
                        ' is still in _XMLData.
                        File.AppendAllText(_Filename, _XMLData.ToString, _Encoding)

                        ' The buffer is replaced only after a successful append, so text is never
                        ' written twice.
                        _XMLData = New StringBuilder

                    End If

                End If

                _ErrCode = renvefenDTAErrCode.ErrorNone

                Return True

            Catch ex As Exception

                _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData

                Return False

            End Try


        End Function

        ''' <summary>
        ''' Indentation helper. When CompressXml is on it returns "", so the output has no padding.
        ''' </summary>
        Private Function AddSpace(Count As Integer) As String

            If _CompressXml Then

                Return ""

            Else

                Return Space(Count)

            End If

        End Function

        ''' <summary>
        ''' Line-break helper that is also suppressed by CompressXml. Together with AddSpace, it
        ''' decides between pretty-printed and single-line XML.
        ''' </summary>
        Private Function AddCrLf() As String

            If _CompressXml Then

                Return ""

            Else

                Return vbCrLf

            End If

        End Function

        ''' <summary>
        ''' Reduces text to a restricted character set. Null or empty input gives "". Allowed
        ''' characters are kept, non-breaking space becomes a space, and everything else becomes
        ''' "_", which is stripped at the end. An underscore in the input is therefore removed too,
        ''' so "a_b#c" gives "abc". MaxLen 0 means no length limit.
        ''' </summary>
        Private Function MakeASCII(Buffer As String, Optional AllowSpace As Boolean = True, Optional MaxLen As Integer = 0, Optional bUTF8 As Boolean = True) As String

            Dim sResult As String = ""

            If Not String.IsNullOrEmpty(Buffer) Then


                ' German umlauts and ß are transliterated whenever bUTF8 is False, or special
                ' characters are off. For example "Müller & Söhne" becomes "Mueller + Soehne".
                ' Otherwise the umlauts pass through to the filter, which keeps them.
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

                ' Acute-accented letters and ń are always flattened, whatever the
                ' special-character settings.
                Buffer = Buffer.Replace("Á", "A")
                Buffer = Buffer.Replace("É", "E")
                Buffer = Buffer.Replace("á", "a")
                Buffer = Buffer.Replace("é", "e")
                Buffer = Buffer.Replace("ń", "n")

                If Not AllowSpace Then

                    Buffer = Buffer.Replace(" ", "")

                End If

                Dim j As Integer
                Dim sTmp As String


                ' Builds the result one character at a time from the Asc code. The 196–252 and 38
                ' entries keep umlauts and & for the special-characters case.
                For Index As Integer = 0 To Buffer.Length - 1

                    j = Asc(Buffer.Substring(Index, 1))

                    Select Case j

                        Case 48 To 57, 65 To 90, 97 To 122
                            sTmp = Chr(j)

                        Case 32, 39, 40, 41, 46, 44, 45, 43, 47, 58, 63
                            sTmp = Chr(j)

                        Case 160
                            sTmp = " "

                        Case 196, 214, 220, 228, 246, 252, 223, 38
                            sTmp = Chr(j)

                        Case Else
                            sTmp = "_"

                    End Select

                    sResult &= sTmp

                Next

                Buffer = sResult

                ' Spaces are stripped a second time because a non-breaking space (160) only
                ' becomes an ordinary space inside the loop.
                If Not AllowSpace Then

                    Buffer = Buffer.Replace(" ", "")

                End If

                ' Removes the placeholders for rejected characters, so rejected characters vanish
                ' rather than appear as "_".
                Buffer = Buffer.Replace("_", "")

                If MaxLen > 0 Then

                    Buffer = Left(Buffer, MaxLen)

                End If

                ' The ampersand is escaped after truncation, so MaxLen counts the unescaped
                ' text and the result can be up to four characters longer per ampersand. For
                ' example "A&B" with MaxLen 2 gives "A&amp;", which is 6 characters.
                If bUTF8 And _AllowSpecialChars Then

                    Buffer = Buffer.Replace("&", "&amp;")

                End If

                Return Buffer

            Else

                Return ""

            End If

        End Function

        ''' <summary>
        ''' Returns the sequence-type code for FRST, RCUR or FNAL. Any other value returns sDefault,
        ''' and an empty sDefault becomes "OOFF", so GetSeqType(other, "") gives "OOFF".
        ''' </summary>
        Private Function GetSeqType(SeqType As SEPASeqType, sDefault As String) As String

            If String.IsNullOrEmpty(sDefault) Then
                sDefault = "OOFF"
            End If

            Dim ret As String = sDefault

            Select Case SeqType

                Case SEPASeqType.FRST
                    ret = "FRST"

                Case SEPASeqType.RCUR
                    ret = "RCUR"

                Case SEPASeqType.FNAL
                    ret = "FNAL"

            End Select

            Return ret

        End Function

        ''' <summary>
        ''' Builds a UTC timestamp with each part zero-filled to a fixed width through FillString.
        ''' Milliseconds are always ".000" and the "Z" suffix marks UTC, so 9:05:03 gives
        ''' "T09:05:03.000Z".
        ''' </summary>
        Private Function GetCurrentDateTime() As String

            Dim dtNow As Date = DateTime.Now.ToUniversalTime

            Return FillString(CStr(dtNow.Year), 4, "0", Ausrichtung.Rechts) & "-" &
                        FillString(CStr(dtNow.Month), 2, "0", Ausrichtung.Rechts) & "-" &
                        FillString(CStr(dtNow.Day), 2, "0", Ausrichtung.Rechts) & "T" &
                        FillString(CStr(dtNow.Hour), 2, "0", Ausrichtung.Rechts) & ":" &
                        FillString(CStr(dtNow.Minute), 2, "0", Ausrichtung.Rechts) & ":" &
                        FillString(CStr(dtNow.Second), 2, "0", Ausrichtung.Rechts) & ".000Z"

        End Function

#End Region

#Region "Public Batch Interface"

        Public ReadOnly Property ErrCode As renvefenDTAErrCode
            Get
                Return _ErrCode
            End Get
        End Property

        Public Property XmlFormat As SEPAFormat
            Get
                Return _SEPAFormat
            End Get
            Set(value As SEPAFormat)

                ' Without IsProVersion, RB6 falls back to UseDefault. This runs before the
                ' DLL-version check below, so with _DllVersion below 3 it ends up as v27.
                If Not IsProVersion And value = SEPAFormat.RB6 Then

                    value = SEPAFormat.UseDefault

                End If


                ' With _DllVersion below 3, UseDefault and every format numbered above 2 except
                ' RB6 are forced to v27.
                If _DllVersion < 3 AndAlso (value = SEPAFormat.UseDefault Or (CInt(value) > 2 And value <> SEPAFormat.RB6)) Then

                    value = SEPAFormat.v27

                End If

                _SEPAFormat = value

                Select Case _SEPAFormat

                    Case SEPAFormat.UseDefault

                        ' UseDefault is resolved against the current local date. Comparing the
                        ' fixed-width "yyyyMMdd" strings works because their lexical order matches
                        ' date order.
                        If Date.Now.ToString("yyyyMMdd") >= "20240317" Then
                            _SEPAFormat = SEPAFormat.v37
                        Else
                            _SEPAFormat = SEPAFormat.v30
                        End If

                    Case SEPAFormat.v25

                    Case SEPAFormat.v27

                    Case SEPAFormat.v30

                    Case SEPAFormat.RB6

                End Select

                ' Keeps _painVersion1 and _painVersion8 in step with the resolved format.
                SetPainVersion()

            End Set
        End Property

        Public Property AllowSpecialChars As Boolean
            Get
                Return _AllowSpecialChars
            End Get
            Set(value As Boolean)
                _AllowSpecialChars = value
            End Set
        End Property

        Public Property HTMLExportFormat As Integer
            Get
                Return _HTMLExportFormat
            End Get
            Set(value As Integer)
                _HTMLExportFormat = value
            End Set
        End Property

        Public Property BatchBooking As Boolean
            Get
                Return _BatchBooking
            End Get
            Set(value As Boolean)
                _BatchBooking = value
            End Set
        End Property

        Public Property CompressXml As Boolean
            Get
                Return _CompressXml
            End Get
            Set(value As Boolean)
                _CompressXml = value
            End Set
        End Property

        Public Property InstrPrty As SEPAInstrPrty
            Get
                Return _InstrPrty
            End Get
            Set(value As SEPAInstrPrty)
                _InstrPrty = value
            End Set
        End Property

        Public Property InitgPtyOrgId As String
            Get
                Return _InitgPtyOrgId
            End Get
            Set(value As String)
                ' Stored cleaned and limited to 35 characters, with spaces kept.
                _InitgPtyOrgId = MakeASCII(value, True, 35)
            End Set
        End Property

        Public Property InitgPtyPrvtId As String
            Get
                Return _InitgPtyPrvtId
            End Get
            Set(value As String)
                _InitgPtyPrvtId = MakeASCII(value, True, 35)
            End Set
        End Property

        Public Property InstrId As String
            Get
                Return _InstrId
            End Get
            Set(value As String)
                ' Spaces are removed before the 35-character limit, so "AB 12" is stored as
                ' "AB12".
                _InstrId = MakeASCII(value, False, 35)
            End Set
        End Property

        Public Property OrigCdtrName As String
            Get
                Return _OrigCdtrName
            End Get
            Set(value As String)
                ' MakeASCII already returns "" for null, so this step only makes the empty case
                ' explicit.
                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If
                _OrigCdtrName = MakeASCII(value, True, 70)
            End Set
        End Property

        Public Property OrigCdtrId As String
            Get
                Return _OrigCdtrId
            End Get
            Set(value As String)

                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If

                ' Stored uppercased, but otherwise not filtered or shortened.
                _OrigCdtrId = value.ToUpper

            End Set
        End Property

        Public WriteOnly Property OrigMndtId As String
            Set(value As String)

                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If

                ' Only v30 keeps spaces in the mandate ID. bUTF8 False always transliterates
                ' umlauts, and & is turned into "+" rather than escaped.
                If _SEPAFormat = SEPAFormat.v30 Then
                    _OrigMndtId = MakeASCII(value, True, 35, False)
                Else
                    _OrigMndtId = MakeASCII(value, False, 35, False)
                End If

            End Set
        End Property

        Public WriteOnly Property OrigDbtrIBAN As String
            Set(value As String)

                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If

                ' Spaces are removed, so "de12 3456" is stored as "DE123456".
                _OrigDbtrIBAN = value.ToUpper.Replace(" ", "")

            End Set
        End Property

        Public WriteOnly Property OrigDbtrBIC As String
            Set(value As String)

                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If

                _OrigDbtrBIC = value.ToUpper

            End Set
        End Property

        Public Property PostalAdrCountry As String
            Get
                Return _PostalAdrCountry
            End Get
            Set(value As String)
                ' Passing bUTF8 False forces umlauts to be transliterated before the two-character
                ' cut, so "Österreich" becomes "Oe" and then "OE".
                _PostalAdrCountry = MakeASCII(value, True, 2, False).ToUpper
            End Set
        End Property

        Public Property PostalAdrLine1 As String
            Get
                Return _PostalAdrLine1
            End Get
            Set(value As String)
                _PostalAdrLine1 = MakeASCII(value, True, 70)
            End Set
        End Property

        Public Property PostalAdrLine2 As String
            Get
                Return _PostalAdrLine2
            End Get
            Set(value As String)
                _PostalAdrLine2 = MakeASCII(value, True, 70)
            End Set
        End Property

        Public Property PostalAdrPostCode As String
            Get
                Return _PostalAdrPostCode
            End Get
            Set(value As String)
                ' Street, town and post code are only cleaned, with no length limit because MaxLen
                ' is 0.
                _PostalAdrPostCode = MakeASCII(value)
            End Set
        End Property

        Public Property PostalAdrStreet As String
            Get
                Return CStr(_PostalAdrStreet)
            End Get
            Set(value As String)
                _PostalAdrStreet = MakeASCII(value)
            End Set
        End Property

        Public Property PostalAdrTown As String
            Get
                Return _PostalAdrTown
            End Get
            Set(value As String)
                _PostalAdrTown = MakeASCII(value)
            End Set
        End Property


        Public Property PurposeCode As String
            Get
                Return _PurposeCode
            End Get
            Set(value As String)

                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If

                ' Stored exactly as given, apart from null becoming "".
                _PurposeCode = value

            End Set
        End Property

        Public WriteOnly Property UltmtDbtr As String
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If
                _UltmtDbtr = MakeASCII(value, True, 70)
            End Set
        End Property

        Public WriteOnly Property UltmtCdtr As String
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    value = ""
                End If
                _UltmtCdtr = MakeASCII(value, True, 70)
            End Set
        End Property

        Public Property ServiceLevelCd As String
            Get
                Return _ServiceLevelCode
            End Get
            Set(value As String)
                ' Stored without any normalisation.
                _ServiceLevelCode = value
            End Set
        End Property

        Public Property RealTime As Boolean
            Get
                Return _RealTime
            End Get
            Set(value As Boolean)
                _RealTime = value
            End Set
        End Property

        ''' <summary>
        ''' A Date.MinValue date falls into the year-before-2000 branch of the full overload, which
        ''' uses today's date.
        ''' </summary>
        Public Function CreateFile(Filename As String) As Boolean
            Return CreateFile(Filename, "", Date.MinValue)
        End Function

        Public Function CreateFile(Filename As String, RefId As String) As Boolean
            Return CreateFile(Filename, RefId, Date.MinValue)
        End Function

        ''' <summary>
        ''' Starts a new file. It resets every per-file list and counter, and clears the original
        ''' creditor, debtor and mandate values and the ultimate parties. BatchBooking, RealTime and
        ''' InstrPrty are reset too, so any of these must be set after this call. Returns False with
        ''' ErrorLicense before any state is reset when NoLicense is true.
        ''' </summary>
        Public Function CreateFile(Filename As String, RefId As String, Datum As Date) As Boolean

            SetPainVersion()
            _FileInitOk = False
            _FileEndOk = False

            If IsDemoVersion Then

                ShowLicenseMsg(1)

            End If

            If NoLicense Then

                _ErrCode = renvefenDTAErrCode.ErrorLicense
                Return False

            End If

            _Filename = Filename

            _XMLData = New StringBuilder

            _transferKind = ""

            _OrigCdtrName = ""
            _OrigCdtrId = ""

            _OrigDbtrBIC = ""
            _OrigDbtrIBAN = ""
            _OrigMndtId = ""

            _UltmtDbtr = ""
            _UltmtCdtr = ""

            _PmtInfCount = 0

            _paymentInfoIds = New List(Of String)
            _ExctnDate = New List(Of String)
            _ExctnTime = New List(Of String)
            _creditorIds = New List(Of String)
            _DebKredName = New List(Of String)
            _DebKredBIC = New List(Of String)
            _DebKredIBAN = New List(Of String)
            _PmtSeqType = New List(Of String)
            _PmtSumDaten = New List(Of Integer)
            _PmtSumBetrag = New List(Of Double)

            ' This overrides the False set in the constructor, so each new file starts with batch
            ' booking on.
            _BatchBooking = True
            _RealTime = False
            _InstrPrty = SEPAInstrPrty.NORM

            ' Seeds the first payment-information entry. The RefId is transliterated, has its
            ' spaces removed and is cut to 35 characters. The date and time lists below get their
            ' first entries in step with it.
            _paymentInfoIds.Add(MakeASCII(RefId, False, 35, False))

            ' Any year before 2000, including Date.MinValue from the shorter overloads, means
            ' "execute today", with no time.
            If Datum.Year < 2000 Then

                _ExctnDate.Add(DateTime.Now.ToString("yyyy-MM-dd"))
                _ExctnTime.Add("")

            Else

                _ExctnDate.Add(Datum.ToString("yyyy-MM-dd"))

                ' A time is only stored when it is not midnight: 00:00 gives "", 14:05 gives
                ' "14:05:00".
                If Datum.Hour = 0 And Datum.Minute = 0 Then

                    _ExctnTime.Add("")

                Else

                    _ExctnTime.Add(Datum.ToString("HH:mm:ss"))

                End If

            End If

            _SumDaten = 0
            _SumBetrag = 0

            _SumDatenLast = 0
            _SumBetragLast = 0

            If Not String.IsNullOrEmpty(_Filename) Then

                Try

                    ' Truncates or creates the target, so the appends in WriteXml start from an
                    ' empty file.
                    File.WriteAllText(_Filename, "", _Encoding)

                    Return True

                Catch ex As Exception

                    ' After a failed open the filename is cleared, so WriteXml keeps all XML in
                    ' _XMLData instead of writing to disk.
                    _Filename = ""
                    _ErrCode = renvefenDTAErrCode.ErrorSEPAFileOpen

                    Return False

                End Try

            End If

            ' With an empty filename the file is built only in memory and the call still succeeds.
            Return True

        End Function

        Public Function FileInit(Kz As String,
                                 Name As String,
                                 KtoInh As String,
                                 IBAN As String,
                                 BIC As String) As Boolean

            ' Forwards with no RefId and Date.MinValue, so the execution date defaults to today.
            Return FileInit(Kz, Name, KtoInh, IBAN, BIC, "", Date.MinValue)

        End Function

        Public Function FileInit(Kz As String,
                                 Name As String,
                                 KtoInh As String,
                                 IBAN As String,
                                 BIC As String,
                                 RefId As String,
                                 Datum As Date) As Boolean

            ' Forwards with no creditor ID, the CORE scheme and the FRST sequence type as
            ' defaults.
            Return FileInit(Kz, Name, KtoInh, IBAN, BIC, RefId, Datum, "", SEPACode.CORE, SEPASeqType.FRST)

        End Function

        Public Function FileInit(Kz As String,
                                 Name As String,
                                 KtoInh As String,
                                 IBAN As String,
                                 BIC As String,
                                 CdtrId As String,
                                 LcCode As SEPACode,
                                 SeqType As SEPASeqType) As Boolean

            ' Forwards with no RefId and Date.MinValue but keeps the caller's creditor ID, scheme
            ' and sequence type.
            Return FileInit(Kz, Name, KtoInh, IBAN, BIC, "", Date.MinValue, CdtrId, LcCode, SeqType)

        End Function

#End Region


    End Class


End Class
