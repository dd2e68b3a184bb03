' Adds single SEPA transactions to an open payment file and then finishes that file, working
' either on a file on disk or on an in-memory XML buffer. FileAddRec validates one payment and
' builds its XML fragment: a credit transfer when PaymentKind is "G", a direct debit otherwise. It
' passes the fragment to WriteXml and, only on success, updates the record and amount totals and
' stores a pipe-separated summary row. FileEnd needs a prior successful init. It fills the count
' and sum placeholders from those totals, closes the document, and either drops the last payment
' block if it has no records or renames its tag. XMLDoc can only return the in-memory result after
' FileEnd.
Option Explicit On
Imports System.IO
Imports System.Text

Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class SEPA

#Region "Declarations"
#End Region

#Region "Functions / Methods"

    ''' <summary>
    ''' add data to SEPA file
    ''' </summary>
    ''' <param name="PmtId">end to end ID of this transfer, mandatory</param>
    ''' <param name="PmtAmt">cash flow in EUR in 11,2 format, mandatory</param>
    ''' <param name="Name">Giro: creditor name; Lasts: debitor name, mandatory</param>
    ''' <param name="IBAN">IBAN number, mandatory</param>
    ''' <param name="BIC">BIC of account holder</param>
    ''' <param name="RmtInf">Data about the reason for the transfer, mandatory</param>
    ''' <param name="MndtId">mandate id, mandatory for Lasts</param>
    ''' <param name="MndtDt">date of mandate, optional</param>
    ''' <param name="SeqType">sequence type, if changed, optional</param>
    Public Function FileAddRec(PmtId As String, PmtAmt As Double, Name As String, IBAN As String,
BIC As String, RmtInf As String, MndtId As String, MndtDt As Date, SeqType As SEPASeqType) As Boolean
        ' reset some changes
        Dim OrigMndtId As String = _OrigMndtId
        Dim OrigDbtrIBAN As String = _OrigDbtrIBAN
        ' Upper-cased so that the later comparison with the upper-cased BIC parameter ignores
        ' case.
        Dim OrigDbtrBIC As String = _OrigDbtrBIC.ToUpper
        Dim UltmtDbtr As String = _UltmtDbtr
        Dim UltmtCdtr As String = _UltmtCdtr
        Dim InstrId As String = _InstrId
        Dim PostalAdrCountry As String = _PostalAdrCountry
        Dim PostalAdrLine1 As String = _PostalAdrLine1
        Dim PostalAdrLine2 As String = _PostalAdrLine2
        Dim PostalAdrPostCode As String = _PostalAdrPostCode
        Dim PostalAdrStreet As String = _PostalAdrStreet
        Dim PostalAdrTown As String = _PostalAdrTown
        ' The one-shot per-record values were copied into locals above, and the fields are cleared
        ' here before any validation runs. So they apply only to this call, and they are lost even
        ' if the call then fails; the caller must set them again before retrying the record.
        _OrigMndtId = ""
        _OrigDbtrIBAN = ""
        _OrigDbtrBIC = ""
        _UltmtDbtr = ""
        _UltmtCdtr = ""
        _PostalAdrCountry = ""
        _PostalAdrLine1 = ""
        _PostalAdrLine2 = ""
        _PostalAdrPostCode = ""
        _PostalAdrStreet = ""
        _PostalAdrTown = ""
        _InstrId = ""

        ' Records can only be added after the file has been initialised successfully; otherwise
        ' the error code is set and nothing is written.
        If Not _FileInitOk Then
            _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit
            FileAddRec = False
            Exit Function
        End If

        ' If the end-to-end id is empty after conversion, it falls back to NOTPROVIDED, so the
        ' EndToEndId element is never empty.
        PmtId = MakeASCII(PmtId, False, 35, False)
        If PmtId.Length < 1 Then
            PmtId = "NOTPROVIDED"
        End If

        ' Zero and negative amounts are rejected; no upper bound is checked here.
        If PmtAmt <= 0 Then
            _ErrCode = renvefenDTAErrCode.ErrorSEPANoValue
            FileAddRec = False
            Exit Function
        End If

        ' The upper-cased BIC is used both in the XML and in the original-debtor-BIC comparison
        ' further down.
        BIC = BIC.ToUpper()

        ' Without SkipIncorrectData the IBAN is only stripped of spaces and upper-cased, e.g.
        ' "de12 3456" becomes "DE123456", with no check. With it, SetIBAN must return a non-empty
        ' value. The BIC must then have 8 or 11 characters whenever one is given, and always in
        ' RB6 format, where a BIC is required.
        If Not _SkipIncorrectData Then
            IBAN = IBAN.Replace(" ", "").ToUpper
        Else
            IBAN = SetIBAN(IBAN)
            If IBAN.Length = 0 Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPABadIBAN
                FileAddRec = False
                Exit Function
            End If
            If BIC.Length > 0 Or _SEPAFormat = SEPAFormat.RB6 Then
                If (BIC.Length <> 8) And (BIC.Length <> 11) Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
                    FileAddRec = False
                    Exit Function
                End If
            End If
        End If

        ' Remittance text is mandatory; a value that is empty after conversion rejects the record.
        RmtInf = MakeASCII(RmtInf, True, 140, True)
        If RmtInf.Length < 1 Then
            _ErrCode = renvefenDTAErrCode.ErrorSEPANoRmtInf
            FileAddRec = False
            Exit Function
        End If

        ' Demo mode overwrites the name and remittance text with fixed values after they have been
        ' validated.
        If IsDemoVersion Then
            Name = "H. Mustermann"
            RmtInf = "renvefen.Dta - unregistrierte Demoversion"
        End If

        Dim XMLAdd As String = ""
        Dim DataLine As String = ""
        ' "G" builds a CdtTrfTxInf credit transfer element. Any other PaymentKind builds a
        ' DrctDbtTxInf direct debit element, which also needs a mandate id and a sequence type.
        Select Case PaymentKind
            Case "G"
                'incoming or normal payment
                Dim CdtrNm As String = MakeASCII(Name, True, 70, True)
                If CdtrNm.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoCdtrNm
                    FileAddRec = False
                    Exit Function
                End If
                ' The AddSpace levels 5, 7, 9 and 11 follow the nesting depth, so the output stays
                ' consistently indented inside the payment block written at level 3.
                XMLAdd = AddSpace(5) & "<CdtTrfTxInf>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "<PmtId>" & AddCrLf()
                If InstrId.Length > 0 Then
                    XMLAdd &= AddSpace(9) & "<InstrId>" & InstrId & "</InstrId>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(9) & "<EndToEndId>" & PmtId & "</EndToEndId>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</PmtId>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "<Amt>" & AddCrLf()
                ' ToString("0.00") uses the current culture, so a comma decimal separator is
                ' swapped for a dot. For example, 1234.5 formats as "1234,50" under a German
                ' culture and is written as "1234.50".
                XMLAdd &= AddSpace(9) & "<InstdAmt Ccy=""EUR"">" & PmtAmt.ToString("0.00").Replace(",", ".") & "</InstdAmt>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</Amt>" & AddCrLf()
                If UltmtDbtr.Length > 0 Then
                    XMLAdd &= AddSpace(7) & "<UltmtDbtr><Nm>" & UltmtDbtr & "</Nm></UltmtDbtr>" & AddCrLf()
                End If
                ' The creditor agent block is written only when a BIC is known or the format is
                ' RB6. RB6 is tested first so that it always keeps the BIC tag. Formats from v40
                ' use BICFI, and older formats use BICFI only when _painVersion1 ends in ".08" or
                ' ".09".
                If BIC.Length > 0 Or _SEPAFormat = SEPAFormat.RB6 Then
                    XMLAdd &= AddSpace(7) & "<CdtrAgt>" & AddCrLf()
                    XMLAdd &= AddSpace(9) & "<FinInstnId>" & AddCrLf()
                    If _SEPAFormat = SEPAFormat.RB6 Then
                        XMLAdd &= AddSpace(11) & "<BIC>" & BIC & "</BIC>" & AddCrLf()
                    ElseIf _SEPAFormat >= SEPAFormat.v40 Then
                        XMLAdd &= AddSpace(11) & "<BICFI>" & BIC & "</BICFI>" & AddCrLf()
                    ElseIf Not (Right(_painVersion1, 3) = ".08" Or Right(_painVersion1, 3) = ".09") Then
                        XMLAdd &= AddSpace(11) & "<BIC>" & BIC & "</BIC>" & AddCrLf()
                    Else
                        XMLAdd &= AddSpace(11) & "<BICFI>" & BIC & "</BICFI>" & AddCrLf()
                    End If
                    XMLAdd &= AddSpace(9) & "</FinInstnId>" & AddCrLf()
                    XMLAdd &= AddSpace(7) & "</CdtrAgt>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(7) & "<Cdtr>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<Nm>" & CdtrNm & "</Nm>" & AddCrLf()
                ' From v40 (except RB6) a structured address is written, and only when both
                ' country and town are set; the AdrLine values are ignored there. Older formats
                ' and RB6 use country plus up to two AdrLine entries, and street, postcode and
                ' town are ignored.
                If _SEPAFormat >= SEPAFormat.v40 And Not _SEPAFormat = SEPAFormat.RB6 Then
                    If PostalAdrCountry.Length > 0 AndAlso PostalAdrTown.Length > 0 Then
                        XMLAdd &= AddSpace(9) & "<PstlAdr>" & AddCrLf()
                        If PostalAdrStreet.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<StrtNm>" & PostalAdrStreet & "</StrtNm>" & AddCrLf()
                        End If
                        If PostalAdrPostCode.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<PstCd>" & PostalAdrPostCode & "</PstCd>" & AddCrLf()
                        End If
                        If PostalAdrTown.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<TwnNm>" & PostalAdrTown & "</TwnNm>" & AddCrLf()
                        End If
                        If PostalAdrCountry.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & AddCrLf()
                        End If
                        XMLAdd &= AddSpace(9) & "</PstlAdr>" & AddCrLf()
                    End If
                ElseIf PostalAdrCountry.Length > 0 OrElse PostalAdrLine1.Length > 0 OrElse PostalAdrLine2.Length > 0 Then
                    XMLAdd &= AddSpace(9) & "<PstlAdr>" & AddCrLf()
                    If PostalAdrCountry.Length > 0 Then
                        XMLAdd &= AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & AddCrLf()
                    End If
                    If PostalAdrLine1.Length > 0 Then
                        XMLAdd &= AddSpace(11) & "<AdrLine>" & PostalAdrLine1 & "</AdrLine>" & AddCrLf()
                    End If
                    If PostalAdrLine2.Length > 0 Then
                        XMLAdd &= AddSpace(11) & "<AdrLine>" & PostalAdrLine2 & "</AdrLine>" & AddCrLf()
                    End If
                    XMLAdd &= AddSpace(9) & "</PstlAdr>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(7) & "</Cdtr>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "<CdtrAcct>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<Id>" & AddCrLf()
                XMLAdd &= AddSpace(11) & "<IBAN>" & IBAN & "</IBAN>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "</Id>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</CdtrAcct>" & AddCrLf()
                If UltmtCdtr.Length > 0 Then
                    XMLAdd &= AddSpace(7) & "<UltmtCdtr><Nm>" & UltmtCdtr & "</Nm></UltmtCdtr>" & AddCrLf()
                End If
                ' _PurposeCode is not among the fields reset at the top, so a purpose code stays
                ' in effect for every following record until it is changed.
                If _PurposeCode.Length > 0 Then
                    XMLAdd &= AddSpace(7) & "<Purp><Cd>" & _PurposeCode & "</Cd></Purp>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(7) & "<RmtInf>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<Ustrd>" & RmtInf & "</Ustrd>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</RmtInf>" & AddCrLf()
                XMLAdd &= AddSpace(5) & "</CdtTrfTxInf>" & AddCrLf()
                ' The summary row starts with the current payment block number. It is kept only if
                ' the XML write below succeeds.
                DataLine = _PmtInfCount & "|" & PmtId & "|" & PmtAmt.ToString("###,##0.00") & " &euro;|" & CdtrNm & "|" & BIC &
                    "|" & IBAN & "|" & RmtInf & "|"

            Case Else
                'regular or lasts payment
                Dim DbtrNm As String = MakeASCII(Name, True, 70, True)
                ' The signature date defaults to today and is replaced only by a MndtDt later than
                ' 1999, so an unset Date, whose year is 1, keeps today's date.
                Dim MndtDatum As String = Date.Now.ToString("yyyy-MM-dd")
                Dim ChangeDbtr As Boolean = False
                Dim AmndtInfDtls As String = ""
                Dim target_SeqType As String = _SeqType
                If DbtrNm.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoDbtrNm
                    FileAddRec = False
                    Exit Function
                End If
                ' From v30 the mandate id is converted with the second MakeASCII flag set, so
                ' older formats convert it differently; an empty result rejects the record.
                If _SEPAFormat >= SEPAFormat.v30 Then
                    MndtId = MakeASCII(MndtId, True, 35, False)
                Else
                    MndtId = MakeASCII(MndtId, False, 35, False)
                End If
                If MndtId.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoMndtId
                    FileAddRec = False
                    Exit Function
                End If
                If MndtDt.Year > 1999 Then
                    MndtDatum = MndtDt.ToString("yyyy-MM-dd")
                End If
                ' The per-record SeqType is consulted only when the file-level sequence type is
                ' "NONE"; otherwise the file-level value wins and the parameter is ignored. A
                ' negative SeqType means none was given.
                If _SeqType = "NONE" Then
                    If SeqType >= 0 Then target_SeqType = GetSeqType(SeqType, _SeqType)
                End If
                ' Each direct debit needs a concrete sequence type, either from the file level or
                ' from this call.
                If target_SeqType = "NONE" Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPAWrongSeqType
                    FileAddRec = False
                    Exit Function
                End If

                ' An original mandate id that equals the new one is not treated as an amendment.
                If Not String.IsNullOrEmpty(OrigMndtId) Then
                    If OrigMndtId <> MndtId Then
                        ChangeDbtr = True
                        AmndtInfDtls &= "<OrgnlMndtId>" & OrigMndtId & "</OrgnlMndtId>"
                    End If
                End If

                ' These original-creditor fields are not cleared per record. They are compared
                ' with the name and creditor id of the current payment block at index _PmtInfCount
                ' - 1, so at least one block must have been started. Only the parts that differ
                ' are written into OrgnlCdtrSchmeId.
                If Not String.IsNullOrEmpty(_OrigCdtrName) OrElse Not String.IsNullOrEmpty(_OrigCdtrId) Then
                    If (Not String.IsNullOrEmpty(_OrigCdtrName) AndAlso _OrigCdtrName <> _DebKredName(_PmtInfCount - 1)) Or
                       (Not String.IsNullOrEmpty(_OrigCdtrId) AndAlso _OrigCdtrId <> CreditorIds(_PmtInfCount - 1)) Then
                        ChangeDbtr = True
                        AmndtInfDtls &= "<OrgnlCdtrSchmeId>"
                        If Not String.IsNullOrEmpty(_OrigCdtrName) AndAlso _OrigCdtrName <> _DebKredName(_PmtInfCount - 1) Then
                            AmndtInfDtls &= "<Nm>" & _OrigCdtrName & "</Nm>"
                        End If
                        If Not String.IsNullOrEmpty(_OrigCdtrId) AndAlso _OrigCdtrId <> CreditorIds(_PmtInfCount - 1) Then
                            AmndtInfDtls &= "<Id><PrvtId><Othr><Id>" & _OrigCdtrId & "</Id><SchmeNm><Prtry>SEPA</Prtry></SchmeNm></Othr></PrvtId></Id>"
                        End If
                        AmndtInfDtls &= "</OrgnlCdtrSchmeId>"
                    End If
                End If

                ' reset obsolete change
                If Not String.IsNullOrEmpty(OrigDbtrBIC) Then
                    ' An original debtor BIC equal to the current BIC is dropped, so unchanged
                    ' values produce no amendment.
                    If OrigDbtrBIC = BIC Then OrigDbtrBIC = ""
                Else
                    OrigDbtrBIC = ""
                End If
                If OrigDbtrBIC.Length > 0 Then
                    If OrigDbtrBIC <> BIC Then
                        ' From v30 a changed debtor BIC is reported as an account change with the
                        ' SMNDA marker. Older formats need a well-formed original BIC when
                        ' SkipIncorrectData is on. They also accept the change only with sequence
                        ' type FRST, and anything else rejects the record.
                        If _SEPAFormat >= SEPAFormat.v30 Then
                            ChangeDbtr = True
                            AmndtInfDtls &= "<OrgnlDbtrAcct><Id><Othr><Id>SMNDA</Id></Othr></Id></OrgnlDbtrAcct>"
                        Else
                            If _SkipIncorrectData Then
                                If (OrigDbtrBIC.Length <> 8) And (OrigDbtrBIC.Length <> 11) Then
                                    _ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
                                    FileAddRec = False
                                    Exit Function
                                End If
                            End If
                            If target_SeqType <> "FRST" Then
                                _ErrCode = renvefenDTAErrCode.ErrorSEPAWrongSeqType
                                FileAddRec = False
                                Exit Function
                            End If
                            ChangeDbtr = True
                            AmndtInfDtls &= "<OrgnlDbtrAgt><FinInstnId><Othr><Id>SMNDA</Id></Othr></FinInstnId></OrgnlDbtrAgt>"
                        End If
                    End If
                Else
                    ' An IBAN change is considered only when no BIC change was found, so at most
                    ' one of the two OrgnlDbtr elements is added.
                    If Not String.IsNullOrEmpty(OrigDbtrIBAN) Then
                        If OrigDbtrIBAN = IBAN Then OrigDbtrIBAN = ""
                        If OrigDbtrIBAN.Length > 0 Then
                            ' With exactly v30 the IBAN change is reported with the SMNDA marker.
                            ' Otherwise the original IBAN itself is written, after SetIBAN has
                            ' validated it when SkipIncorrectData is on.
                            If _SEPAFormat = SEPAFormat.v30 Then
                                ChangeDbtr = True
                                AmndtInfDtls &= "<OrgnlDbtrAcct><Id><Othr><Id>SMNDA</Id></Othr></Id></OrgnlDbtrAcct>"
                            Else
                                If _SkipIncorrectData Then
                                    OrigDbtrIBAN = SetIBAN(OrigDbtrIBAN)
                                    If OrigDbtrIBAN.Length = 0 Then
                                        _ErrCode = renvefenDTAErrCode.ErrorSEPABadIBAN
                                        FileAddRec = False
                                        Exit Function
                                    End If
                                End If
                                ChangeDbtr = True
                                AmndtInfDtls &= "<OrgnlDbtrAcct><Id><IBAN>" & OrigDbtrIBAN & "</IBAN></Id></OrgnlDbtrAcct>"
                            End If
                        End If
                    End If
                End If

                XMLAdd = AddSpace(5) & "<DrctDbtTxInf>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "<PmtId>" & AddCrLf()
                If InstrId.Length > 0 Then
                    XMLAdd &= AddSpace(9) & "<InstrId>" & InstrId & "</InstrId>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(9) & "<EndToEndId>" & PmtId & "</EndToEndId>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</PmtId>" & AddCrLf()
                ' A per-transaction PmtTpInf with the sequence type is written only from v30 and
                ' only when the file has no fixed sequence type; otherwise the sequence type is
                ' expected at the payment block level.
                If _SEPAFormat >= SEPAFormat.v30 Then
                    If _SeqType = "NONE" Then
                        XMLAdd &= AddSpace(7) & "<PmtTpInf><SvcLvl><Cd>SEPA</Cd></SvcLvl><LclInstrm><Cd>" & LocalInstrumentCode & "</Cd></LclInstrm><SeqTp>" & target_SeqType & "</SeqTp></PmtTpInf>" & AddCrLf()
                    End If
                End If
                XMLAdd &= AddSpace(7) & "<InstdAmt Ccy=""EUR"">" & PmtAmt.ToString("0.00").Replace(",", ".") & "</InstdAmt>" & AddCrLf()

                XMLAdd &= AddSpace(7) & "<DrctDbtTx>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<MndtRltdInf>" & AddCrLf()
                XMLAdd &= AddSpace(11) & "<MndtId>" & MndtId & "</MndtId>" & AddCrLf()
                XMLAdd &= AddSpace(11) & "<DtOfSgntr>" & MndtDatum & "</DtOfSgntr>" & AddCrLf()
                ' AmdmntInd is always written; the details element follows only when at least one
                ' of the checks above set ChangeDbtr.
                If ChangeDbtr Then
                    XMLAdd &= AddSpace(11) & "<AmdmntInd>true</AmdmntInd>" & AddCrLf()
                    XMLAdd &= AddSpace(11) & "<AmdmntInfDtls>" & AmndtInfDtls & "</AmdmntInfDtls>" & AddCrLf()
                Else
                    XMLAdd &= AddSpace(11) & "<AmdmntInd>false</AmdmntInd>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(9) & "</MndtRltdInf>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</DrctDbtTx>" & AddCrLf()
                If UltmtCdtr.Length > 0 Then
                    XMLAdd &= AddSpace(7) & "<UltmtCdtr><Nm>" & UltmtCdtr & "</Nm></UltmtCdtr>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(7) & "<DbtrAgt>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<FinInstnId>" & AddCrLf()
                ' The debtor agent is always present. Without a BIC, non-RB6 formats write Othr/Id
                ' NOTPROVIDED in its place.
                If _SEPAFormat = SEPAFormat.RB6 Then
                    XMLAdd &= AddSpace(11) & "<BIC>" & BIC & "</BIC>" & AddCrLf()
                ElseIf BIC.Length = 0 Then
                    XMLAdd &= AddSpace(11) & "<Othr><Id>NOTPROVIDED</Id></Othr>" & AddCrLf()
                ElseIf _SEPAFormat >= SEPAFormat.v40 Then
                    XMLAdd &= AddSpace(11) & "<BICFI>" & BIC & "</BICFI>" & AddCrLf()
                Else
                    XMLAdd &= AddSpace(11) & "<BIC>" & BIC & "</BIC>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(9) & "</FinInstnId>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</DbtrAgt>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "<Dbtr>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<Nm>" & DbtrNm & "</Nm>" & AddCrLf()
                If _SEPAFormat >= SEPAFormat.v40 And Not _SEPAFormat = SEPAFormat.RB6 Then
                    If PostalAdrCountry.Length > 0 AndAlso PostalAdrTown.Length > 0 Then
                        XMLAdd &= AddSpace(9) & "<PstlAdr>" & AddCrLf()
                        If PostalAdrStreet.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<StrtNm>" & PostalAdrStreet & "</StrtNm>" & AddCrLf()
                        End If
                        If PostalAdrPostCode.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<PstCd>" & PostalAdrPostCode & "</PstCd>" & AddCrLf()
                        End If
                        If PostalAdrTown.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<TwnNm>" & PostalAdrTown & "</TwnNm>" & AddCrLf()
                        End If
                        If PostalAdrCountry.Length > 0 Then
                            XMLAdd &= AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & AddCrLf()
                        End If
                        XMLAdd &= AddSpace(9) & "</PstlAdr>" & AddCrLf()
                    End If
                ElseIf PostalAdrCountry.Length > 0 OrElse PostalAdrLine1.Length > 0 OrElse PostalAdrLine2.Length > 0 Then
                    XMLAdd &= AddSpace(9) & "<PstlAdr>" & AddCrLf()
                    If PostalAdrCountry.Length > 0 Then
                        XMLAdd &= AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & AddCrLf()
                    End If
                    If PostalAdrLine1.Length > 0 Then
                        XMLAdd &= AddSpace(11) & "<AdrLine>" & PostalAdrLine1 & "</AdrLine>" & AddCrLf()
                    End If
                    If PostalAdrLine2.Length > 0 Then
                        XMLAdd &= AddSpace(11) & "<AdrLine>" & PostalAdrLine2 & "</AdrLine>" & AddCrLf()
                    End If
                    XMLAdd &= AddSpace(9) & "</PstlAdr>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(7) & "</Dbtr>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "<DbtrAcct>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<Id>" & AddCrLf()
                XMLAdd &= AddSpace(11) & "<IBAN>" & IBAN & "</IBAN>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "</Id>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</DbtrAcct>" & AddCrLf()
                If UltmtDbtr.Length > 0 Then
                    XMLAdd &= AddSpace(7) & "<UltmtDbtr><Nm>" & UltmtDbtr & "</Nm></UltmtDbtr>" & AddCrLf()
                End If
                If _PurposeCode.Length > 0 Then
                    XMLAdd &= AddSpace(7) & "<Purp><Cd>" & _PurposeCode & "</Cd></Purp>" & AddCrLf()
                End If
                XMLAdd &= AddSpace(7) & "<RmtInf>" & AddCrLf()
                XMLAdd &= AddSpace(9) & "<Ustrd>" & RmtInf & "</Ustrd>" & AddCrLf()
                XMLAdd &= AddSpace(7) & "</RmtInf>" & AddCrLf()
                XMLAdd &= AddSpace(5) & "</DrctDbtTxInf>" & AddCrLf()
                ' MndtDatum is always in yyyy-MM-dd form, so characters 8-9 are the day, 5-6 the
                ' month and 0-3 the year, giving a dd.MM.yyyy column.
                DataLine = _PmtInfCount & "|" & PmtId & "|" & PmtAmt.ToString("###,##0.00") & " &euro;|" & DbtrNm & "|" & BIC & "|" &
                    IBAN & "|" & RmtInf & "|" & MndtId & "|" & MndtDatum.Substring(8, 2) & "." & MndtDatum.Substring(5, 2) & "." &
                    MndtDatum.Substring(0, 4) & "|" & target_SeqType & "|"

        End Select

        ' The totals and the summary row change only after a successful write. Both the file-wide
        ' counters and the counters for the current payment block are increased, and FileEnd later
        ' writes them into the header placeholders.
        If WriteXml(XMLAdd, False) Then
            _SumDaten += 1
            _SumBetrag += PmtAmt
            _SumDatenLast += 1
            _SumBetragLast += PmtAmt
            _Data.Add(DataLine)
            _ErrCode = renvefenDTAErrCode.ErrorNone
            FileAddRec = True
        Else
            _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
            FileAddRec = False
        End If

    End Function

    ''' <summary>
    ''' end of file processing of SEPA file
    ''' </summary>
    Public Function FileEnd() As Boolean
        ' Finishing needs the same prior init as adding records.
        If Not _FileInitOk Then
            _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit
            FileEnd = False
            Exit Function
        End If

        ' With more than one payment block, the totals of the last block are appended to the
        ' per-block lists here, since no later block start will do it.
        If _PmtInfCount > 1 Then
            _PmtSumDaten.Add(_SumDatenLast)
            _PmtSumBetrag.Add(_SumBetragLast)
        End If

        ' end of file, close, report
        Try
            Dim XMLData As String = ""
            ' File mode: WriteXml with True flushes and closes the output. The whole file is then
            ' read back, patched and written out again with the same encoding.
            If Not String.IsNullOrEmpty(_Filename) Then
                If WriteXml("", True) Then
                    XMLData = System.IO.File.ReadAllText(_Filename, _Encoding)
                    ' The empty NbOfTxs/CtrlSum placeholders get the file-wide totals. The
                    ' NbOfTxs1/CtrlSum1 placeholders of the last block are turned into normal
                    ' NbOfTxs/CtrlSum elements with that block's totals.
                    XMLData = XMLData.Replace("<NbOfTxs></NbOfTxs>", "<NbOfTxs>" & _SumDaten & "</NbOfTxs>")
                    XMLData = XMLData.Replace("<CtrlSum></CtrlSum>", "<CtrlSum>" & _SumBetrag.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
                    XMLData = XMLData.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
                    XMLData = XMLData.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
                    Select Case PaymentKind
                        Case "G"
                            XMLData &= AddSpace(3) & "</PmtInf1>" & AddCrLf()
                            XMLData &= AddSpace(1) & "</CstmrCdtTrfInitn>" & AddCrLf()
                            XMLData &= "</Document>" & AddCrLf()
                        Case Else
                            XMLData &= AddSpace(3) & "</PmtInf1>" & AddCrLf()
                            XMLData &= AddSpace(1) & "</CstmrDrctDbtInitn>" & AddCrLf()
                            XMLData &= "</Document>" & AddCrLf()
                    End Select
                    ' A last block without records is cut out completely; otherwise its PmtInf1
                    ' tags become PmtInf. IndexOf finds the first PmtInf1, so this relies on only
                    ' the last block still carrying that tag name.
                    If _SumDatenLast = 0 Then
                        Dim PmtInfStart As Integer = XMLData.IndexOf(AddSpace(3) & "<PmtInf1>")
                        Dim PmtInfEnd As Integer = XMLData.IndexOf("</PmtInf1>")
                        If (PmtInfStart >= 0) And (PmtInfEnd >= 0) Then
                            ' "</PmtInf1>" is 10 characters long. Adding the line-break length
                            ' skips past the closing tag and its line, and the start includes the
                            ' three leading spaces of the opening tag.
                            XMLData = XMLData.Substring(0, PmtInfStart) & XMLData.Substring(PmtInfEnd + 10 + AddCrLf().Length)
                        End If
                    Else
                        XMLData = XMLData.Replace("<PmtInf1>", "<PmtInf>")
                        XMLData = XMLData.Replace("</PmtInf1>", "</PmtInf>")
                    End If
                    System.IO.File.WriteAllText(_Filename, XMLData, _Encoding)
                Else
                    FileEnd = False
                    Exit Function
                End If
            Else
                ' Memory mode applies the same patching to the StringBuilder in place; Replace and
                ' Remove change the buffer itself.
                _XMLData.Replace("<NbOfTxs></NbOfTxs>", "<NbOfTxs>" & _SumDaten & "</NbOfTxs>")
                _XMLData.Replace("<CtrlSum></CtrlSum>", "<CtrlSum>" & _SumBetrag.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
                _XMLData.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
                _XMLData.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
                Select Case PaymentKind
                    Case "G"
                        _XMLData.Append(AddSpace(3) & "</PmtInf1>" & AddCrLf())
                        _XMLData.Append(AddSpace(1) & "</CstmrCdtTrfInitn>" & AddCrLf())
                        _XMLData.Append("</Document>" & AddCrLf())
                    Case Else
                        _XMLData.Append(AddSpace(3) & "</PmtInf1>" & AddCrLf())
                        _XMLData.Append(AddSpace(1) & "</CstmrDrctDbtInitn>" & AddCrLf())
                        _XMLData.Append("</Document>" & AddCrLf())
                End Select
                If _SumDatenLast = 0 Then
                    Dim PmtInfStart As Integer = _XMLData.ToString.IndexOf(AddSpace(3) & "<PmtInf1>")
                    Dim PmtInfEnd As Integer = _XMLData.ToString.IndexOf("</PmtInf1>")
                    If (PmtInfStart >= 0) And (PmtInfEnd >= 0) Then
                        ' The length covers the opening tag's leading spaces through the closing
                        ' tag plus its line break, the same range as in file mode.
                        _XMLData.Remove(PmtInfStart, PmtInfEnd - PmtInfStart + 10 + AddCrLf().Length)
                    End If
                Else
                    _XMLData.Replace("<PmtInf1>", "<PmtInf>")
                    _XMLData.Replace("</PmtInf1>", "</PmtInf>")
                End If
            End If
            ' XMLDoc checks this flag, so the in-memory document can be read only after a
            ' successful FileEnd.
            _FileEndOk = True
            FileEnd = True
        Catch ex As Exception
            _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
            FileEnd = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' if true, incorrect data will not be used
    ''' </summary>
    Public Property SkipIncorrectData As Boolean
        Get
            ' FileAddRec reads this flag to decide whether the IBAN, BIC and original-debtor
            ' values are validated.
            SkipIncorrectData = _SkipIncorrectData
        End Get
        Set(value As Boolean)
            _SkipIncorrectData = value
        End Set
    End Property

    Private Property IBANOnly As Boolean
        Get
            IBANOnly = _IBANOnly
        End Get
        Set(value As Boolean)
            _IBANOnly = value
        End Set
    End Property


    ''' <summary> Message id
    ''' </summary>
    ''' <returns>id</returns>
    Public Property MsgId As String
        Get
            Return _MsgId
        End Get
        Set(value As String)
            ' The message id can be set only before the first payment block; later assignments are
            ' silently ignored.
            If _PmtInfCount = 0 Then
                _MsgId = MakeASCII(value, False, 35, False)
            End If
        End Set
    End Property

    ''' <summary>
    ''' access to internal xml data container in case of data collection instead of file saving
    ''' </summary>
    Public ReadOnly Property XMLDoc() As System.Xml.XmlDocument
        Get
            ' Nothing is returned, with the error code set, when init or FileEnd has not
            ' succeeded. In file mode, or with an empty buffer, Nothing is returned and the error
            ' code is left unchanged. LoadXml throws if the collected text is not well-formed XML.
            If Not _FileInitOk Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit
                XMLDoc = Nothing
                Exit Property
            End If
            If Not _FileEndOk Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileEnd
                XMLDoc = Nothing
                Exit Property
            End If
            If String.IsNullOrEmpty(_Filename) Then
                If _XMLData.Length > 0 Then
                    Dim xd As New System.Xml.XmlDocument()
                    xd.LoadXml(_XMLData.ToString)
                    XMLDoc = xd
                    Exit Property
                End If
            End If
            XMLDoc = Nothing
        End Get
    End Property

    ''' <summary> number of records until now </summary>
    ''' <returns>number</returns>
    Public ReadOnly Property SumDaten As Integer
        Get
            ' Counts only records whose XML was written successfully, across all payment blocks.
            SumDaten = _SumDaten
        End Get
    End Property

    ''' <summary> monetary value until now </summary>
    ''' <returns>value</returns>
    Public ReadOnly Property SumValue As Double
        Get
            ' A Double sum of the amounts of all successfully written records.
            SumValue = _SumBetrag
        End Get
    End Property

    ''' <summary>
    ''' export data of SEPA class to HTML file
    ''' </summary>
    ''' <param name="Filename">full path and file name</param>
    ''' <returns>success state</returns>
    Public Function ExportHTML(Filename As String) As Boolean
        ' Calls the two-argument overload with False as the second argument.
        Return ExportHTML(Filename, False)
    End Function

#End Region
    End Class
End Class
