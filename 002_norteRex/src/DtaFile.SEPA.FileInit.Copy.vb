' FileInit starts one SEPA payment-information block in XML text that is built up piece by piece,
' either a credit transfer (Kz "G") or a direct debit (Kz "L"). The first call checks the kind and
' the initiating party and writes the XML declaration, the Document root and a group header whose
' NbOfTxs and CtrlSum are left empty. Each later call first closes the block still open from the
' previous call. It fills that block's placeholder count and sum, or cuts the block out when it
' holds no transactions, and stores its totals in _PmtSumDaten and _PmtSumBetrag. Per-block values
' are kept in parallel lists indexed by _PmtInfCount, and the finished text goes to WriteXml. The
' FileAddRec overloads only forward to longer overloads with default mandate values.
Option Explicit On
Imports System.IO
Imports System.Text
Imports System.Xml

Partial Public Class DtaFile
    Implements IDisposable
    Partial Class SEPA
        'Re InstrId, MndtId, OrigDbtrIBAN, OrigDbtrBIC

        Public Function FileInit(ByVal Kz As String, ByVal Name As String, ByVal KtoInh As String, ByVal IBAN As String, ByVal BIC As String, ByVal RefId As String, ByVal Datum As DateTime, ByVal CdtrId As String, ByVal LcCode As SEPACode, ByVal SeqType As SEPASeqType) As Boolean
            Dim retVal As Boolean
            Dim strReturn As String
            Dim strName As String
            Dim strDate As String
            Dim strTime As String
            Dim strTxt As String

            ' Clears the success flag and the per-transaction fields on every call, so a failing
            ' call leaves _FileInitOk false and no mandate, address or InstrId value set before
            ' this block carries into it.
            _FileInitOk = False
            _OrigMndtId = ""
            _OrigDbtrIBAN = ""
            _OrigDbtrBIC = ""
            _PostalAdrCountry = ""
            _PostalAdrLine1 = ""
            _PostalAdrLine2 = ""
            _PostalAdrPostCode = ""
            _PostalAdrStreet = ""
            _PostalAdrTown = ""
            _InstrId = ""

            strReturn = ""

            ' Only the first call sets the transfer kind, message id, initiating party and service
            ' level; later calls reuse them and ignore Kz and Name.
            If _PmtInfCount = 0 Then
                'Initialisierung
                ' Kz = L: Lastschrift
                ' Kz = G: Gutschrift
                _transferKind = Kz
                ' The comparison is case-sensitive, so "l" or "g" is rejected with ErrorSEPABadKz.
                If _transferKind <> "L" And _transferKind <> "G" Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPABadKz
                    Return False
                End If
                ' A message id set beforehand is kept; otherwise one is made from "ID-" plus the
                ' local date and time, to the second.
                If String.IsNullOrEmpty(_MsgId) Then
                    _MsgId = "ID-" & System.DateTime.Now.ToString("yyMMdd-HHmmss")
                End If
                ' MakeASCII is passed the limit 70 here and for the account holder name below; if
                ' the converted name comes back empty, the call fails.
                _InitgPtyName = MakeASCII(Name, True, 70, True)
                If _InitgPtyName.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoInitgPtyNm
                    Return False
                End If
                ' The service level is copied once, so changing _ServiceLevelCode after the first
                ' block does not change the SvcLvl code of later credit transfer blocks.
                _serviceLevel = _ServiceLevelCode
            Else
                ' Closes the block left open by the previous call. The data lives either in the
                ' file named by _Filename or in the in-memory builder _XMLData, and both paths
                ' apply the same edits.
                Try
                    strTxt = ""
                    If Not String.IsNullOrEmpty(_Filename) Then
                        ' WriteXml is called with an empty string and True before the file is read
                        ' back; if it reports failure, the method stops with ErrorSEPAWriteData.
                        If WriteXml("", True) Then
                            ' The closing tag uses the temporary name PmtInf1 to match the opening
                            ' tag written by the previous call. That pair is the only PmtInf1 pair
                            ' left in the text.
                            strTxt = File.ReadAllText(_Filename, _Encoding) & AddSpace(3) & "</PmtInf1>" & AddCrLf()
                            ' Only the open block still has the suffixed placeholders NbOfTxs1 and
                            ' CtrlSum1. The group header uses the unsuffixed tags, and earlier
                            ' blocks were already filled, so Replace hits just this block.
                            strTxt = strTxt.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
                            ' Under a culture with a comma decimal separator, 1234.5 formats as
                            ' "1234,50", and the comma is then replaced to give "1234.50".
                            strTxt = strTxt.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
                            ' A block with no transactions is removed whole instead of being
                            ' written with a count of 0.
                            If _SumDatenLast = 0 Then
                                'leere Sammelbuchung löschen
                                Dim istart As Integer
                                Dim iend As Integer
                                ' The start search includes the three-space indent so the indent
                                ' is removed too. The cut resumes 10 characters after the end
                                ' tag's index, which is the length of "</PmtInf1>", plus the line
                                ' break. For example, an end tag found at 500 resumes the text at
                                ' 510 plus the length of AddCrLf().
                                istart = strTxt.IndexOf(AddSpace(3) & "<PmtInf1>")
                                iend = strTxt.IndexOf("</PmtInf1>")
                                ' If either tag is not found, the text is left unchanged.
                                If istart >= 0 And iend >= 0 Then
                                    strTxt = strTxt.Substring(0, istart) & strTxt.Substring(iend + 10 + AddCrLf().Length)
                                End If
                            Else
                                ' Renaming to PmtInf closes the block for good, so the next
                                ' block's PmtInf1 tags stay unique.
                                strTxt = strTxt.Replace("<PmtInf1>", "<PmtInf>")
                                strTxt = strTxt.Replace("</PmtInf1>", "</PmtInf>")
                            End If
                        Else
                            _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
                            Return False
                        End If
                    Else
                        ' The same closing, filling and removing steps, done on the in-memory
                        ' builder.
                        _XMLData.Append(AddSpace(3) & "</PmtInf1>" & AddCrLf())
                        _XMLData.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
                        _XMLData.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
                        If _SumDatenLast = 0 Then
                            'leere Sammelbuchung löschen
                            Dim istart As Integer
                            Dim iend As Integer
                            istart = _XMLData.ToString().IndexOf(AddSpace(3) & "<PmtInf1>")
                            iend = _XMLData.ToString().IndexOf("</PmtInf1>")
                            If istart >= 0 And iend >= 0 Then
                                ' Removes from the indented opening tag through the closing tag
                                ' and its line break: the same span the file path cuts out.
                                _XMLData.Remove(istart, iend - istart + 10 + AddCrLf().Length)
                            End If
                        Else
                            _XMLData.Replace("<PmtInf1>", "<PmtInf>")
                            _XMLData.Replace("</PmtInf1>", "</PmtInf>")
                        End If
                    End If
                    ' The totals of the closed block are recorded even when the block was removed
                    ' (a count of 0). The running counters are then reset for the new block.
                    _PmtSumDaten.Add(_SumDatenLast)
                    _PmtSumBetrag.Add(_SumBetragLast)
                    _SumDatenLast = 0
                    _SumBetragLast = 0
                    ' In file mode the edited text replaces the file contents and the builder is
                    ' emptied. In memory mode _XMLData already holds the edits.
                    If Not String.IsNullOrEmpty(_Filename) Then
                        File.WriteAllText(_Filename, strTxt, _Encoding)
                        _XMLData = New System.Text.StringBuilder()
                    End If
                Catch ex As Exception
                    ' Any exception while closing the previous block ends the call with
                    ' ErrorSEPAWriteData, before the new block is started.
                    _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
                    Return False
                End Try
            End If
            strName = MakeASCII(KtoInh, True, 70, True)
            ' An empty result from SetIBAN is treated as an invalid IBAN.
            IBAN = DtaFile.SetIBAN(IBAN)
            If IBAN.Length = 0 Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPABadIBAN
                Return False
            End If
            BIC = BIC.ToUpper()
            ' An empty BIC is allowed except in the RB6 format. Any BIC that is given must have 8
            ' or 11 characters after upper-casing, so a 10-character BIC fails.
            If (BIC.Length > 0 Or _SEPAFormat = SEPAFormat.RB6) AndAlso BIC.Length <> 8 AndAlso BIC.Length <> 11 Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
                Return False
            End If
            ' The account name is required for both kinds, with a different error code for each:
            ' the debtor for a credit transfer, the creditor for a direct debit. Only a direct
            ' debit also requires a creditor id.
            Select Case _transferKind
                Case "G"
                    If strName.Length < 1 Then
                        _ErrCode = renvefenDTAErrCode.ErrorSEPANoDbtrNm
                        Return False
                    End If
                Case Else
                    If strName.Length < 1 Then
                        _ErrCode = renvefenDTAErrCode.ErrorSEPANoCdtrNm
                        Return False
                    End If
                    CdtrId = CdtrId.ToUpper()
                    If CdtrId.Length < 1 Then
                        _ErrCode = renvefenDTAErrCode.ErrorSEPANoCdtrId
                        Return False
                    End If
            End Select

            'batchbooking: pmtinfcount>0
            'orig: pmtinfcount = 0
            strDate = ""
            strTime = ""
            ' For later blocks, new date and time entries are first set to copies of the first
            ' block's values. This makes index _PmtInfCount valid and supplies the fallback used
            ' just below.
            If _PmtInfCount > 0 Then
                _ExctnDate.Add(_ExctnDate(0))
                _ExctnTime.Add(_ExctnTime(0))
            End If
            ' A year before 2000, such as Date.MinValue, means "no date given", so the block takes
            ' the first block's date and time.
            If Datum.Year < 2000 Then
                strDate = _ExctnDate(0)
                strTime = _ExctnTime(0)
            Else
                strDate = Datum.ToString("yyyy-MM-dd")
                ' A time of exactly hh 0 and mm 0 counts as no time, whatever the seconds. So
                ' 00:00:30 gives a date-only value, and 00:01:00 gives "00:01:00".
                If Datum.Hour = 0 And Datum.Minute = 0 Then
                Else
                    strTime = Datum.ToString("HH:mm:ss")
                End If
            End If
            ' Index 0 is assigned, not added, so these lists must already hold one entry before
            ' the first call.
            _ExctnDate(_PmtInfCount) = strDate
            _ExctnTime(_PmtInfCount) = strTime

            'batchbooking: pmtinfcount>0
            'orig: pmtinfcount = 0
            If _PmtInfCount > 0 Then
                ' Each later block gets an empty id slot. The first block's slot must already
                ' exist, like the date lists.
                _paymentInfoIds.Add("")
            End If
            ' A non-blank RefId wins. Otherwise an id already stored for this block is kept, and
            ' only an empty one is built by FillString from the one-based block number with width
            ' 4 and fill character "0".
            If RefId.Trim().Length > 0 Then
                _paymentInfoIds(_PmtInfCount) = RefId.Trim()
            ElseIf _paymentInfoIds(_PmtInfCount).Length = 0 Then
                _paymentInfoIds(_PmtInfCount) = modBasic.FillString(CStr(_PmtInfCount + 1), 4, "0", Ausrichtung.Rechts)
            End If

            'batchbooking: pmtinfcount>0
            'orig: pmtinfcount = 0
            _DebKredName.Add(strName)
            ' These lists are appended on every call that gets this far. The entry at _PmtInfCount
            ' is read back below when the block XML is built.
            _DebKredBIC.Add(BIC)
            _DebKredIBAN.Add(IBAN)
            strReturn = ""
            Select Case _transferKind
                Case "G" 'Gutschrift
                    If _PmtInfCount = 0 Then
                        ' On the first block of a real-time v30 credit transfer, the last three
                        ' characters of the pain version are replaced with ".08", so a version
                        ' ending ".03" would end ".08" instead. The change stays in _painVersion1.
                        If _SEPAFormat = SEPAFormat.v30 And _RealTime AndAlso Right(_painVersion1, 3) <> ".08" Then
                            _painVersion1 = Left(_painVersion1, Len(_painVersion1) - 3) & ".08"
                        End If
                        ' The declaration, Document root and group header are written only with
                        ' the first block. Their NbOfTxs and CtrlSum stay empty here.
                        strReturn = "<?xml version=""1.0"" encoding=""UTF-8""?>" & AddCrLf()
                        strReturn = strReturn & "<Document xmlns=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion1 & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion1 & " " & _painVersion1 & ".xsd"">" & AddCrLf()
                        strReturn = strReturn & AddSpace(1) & "<CstmrCdtTrfInitn>" & AddCrLf()
                        strReturn = strReturn & AddSpace(3) & "<GrpHdr>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<MsgId>" & _MsgId & "</MsgId>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<CreDtTm>" & GetCurrentDateTime() & "</CreDtTm>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<NbOfTxs></NbOfTxs>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<CtrlSum></CtrlSum>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<InitgPty>" & AddCrLf()
                        strReturn = strReturn & AddSpace(7) & "<Nm>" & _InitgPtyName & "</Nm>" & AddCrLf()
                        ' An organisation id takes precedence over a private id. If both are
                        ' empty, no Id element is written.
                        If _InitgPtyOrgId.Length > 0 Then
                            strReturn = strReturn & AddSpace(7) & "<Id><OrgId><Othr><Id>" & _InitgPtyOrgId & "</Id></Othr></OrgId></Id>" & AddCrLf()
                        ElseIf _InitgPtyPrvtId.Length > 0 Then
                            strReturn = strReturn & AddSpace(7) & "<Id><PrvtId><Othr><Id>" & _InitgPtyPrvtId & "</Id></Othr></PrvtId></Id>" & AddCrLf()
                        End If
                        strReturn = strReturn & AddSpace(5) & "</InitgPty>" & AddCrLf()

                        strReturn = strReturn & AddSpace(3) & "</GrpHdr>" & AddCrLf()
                    End If

                    ' The block opens with the temporary tags PmtInf1, NbOfTxs1 and CtrlSum1. The
                    ' next FileInit call closes the block and fills these tags as described above.
                    strReturn = strReturn & AddSpace(3) & "<PmtInf1>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<PmtInfId>" & _paymentInfoIds(_PmtInfCount) & "</PmtInfId>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<PmtMtd>TRF</PmtMtd>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<BtchBookg>" & IIf(_BatchBooking, "true", "false") & "</BtchBookg>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<NbOfTxs1></NbOfTxs1>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<CtrlSum1></CtrlSum1>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<PmtTpInf>" & AddCrLf()
                    ' RB6 output has no InstrPrty element. Every other format gets HIGH or NORM.
                    If _SEPAFormat <> SEPAFormat.RB6 Then
                        If _InstrPrty = SEPAInstrPrty.HIGH Then
                            strReturn = strReturn & AddSpace(5) & "<InstrPrty>HIGH</InstrPrty>" & AddCrLf()
                        Else
                            strReturn = strReturn & AddSpace(5) & "<InstrPrty>NORM</InstrPrty>" & AddCrLf()
                        End If
                    End If
                    strReturn = strReturn & AddSpace(7) & "<SvcLvl>" & AddCrLf()
                    strReturn = strReturn & AddSpace(9) & "<Cd>" & _serviceLevel & "</Cd>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "</SvcLvl>" & AddCrLf()
                    ' The INST local instrument is written only for format values of 3 or more
                    ' with _RealTime set.
                    If _SEPAFormat >= 3 Then
                        If _RealTime Then
                            strReturn = strReturn & AddSpace(7) & "<LclInstrm><Cd>INST</Cd></LclInstrm>" & AddCrLf()
                        End If
                    End If
                    strReturn = strReturn & AddSpace(5) & "</PmtTpInf>" & AddCrLf()

                    ' ReqdExctnDt takes one of three shapes. A real-time transfer at format 3 or
                    ' higher gets a DtTm of date, "T" and time when a time exists, otherwise a Dt.
                    ' Any other transfer at format 4 or higher gets a Dt. Older formats get the
                    ' bare date as text.
                    If _SEPAFormat >= 3 And _RealTime Then
                        If Len(_ExctnTime(_PmtInfCount)) > 0 Then 'date and time
                            strReturn = strReturn & AddSpace(5) & "<ReqdExctnDt><DtTm>" & _ExctnDate(_PmtInfCount) & "T" & _ExctnTime(_PmtInfCount) & "</DtTm></ReqdExctnDt>" & AddCrLf()
                        Else
                            strReturn = strReturn & AddSpace(5) & "<ReqdExctnDt><Dt>" & _ExctnDate(_PmtInfCount) & "</Dt></ReqdExctnDt>" & AddCrLf()
                        End If
                    ElseIf _SEPAFormat >= 4 Then
                        strReturn = strReturn & AddSpace(5) & "<ReqdExctnDt><Dt>" & _ExctnDate(_PmtInfCount) & "</Dt></ReqdExctnDt>" & AddCrLf()
                    Else
                        strReturn = strReturn & AddSpace(5) & "<ReqdExctnDt>" & _ExctnDate(_PmtInfCount) & "</ReqdExctnDt>" & AddCrLf()
                    End If
                    strReturn = strReturn & AddSpace(5) & "<Dbtr>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "<Nm>" & _DebKredName(_PmtInfCount) & "</Nm>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "</Dbtr>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<DbtrAcct>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "<Id>" & AddCrLf()
                    strReturn = strReturn & AddSpace(9) & "<IBAN>" & _DebKredIBAN(_PmtInfCount) & "</IBAN>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "</Id>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "</DbtrAcct>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<DbtrAgt>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "<FinInstnId>" & AddCrLf()
                    'AttrBIC
                    If _DebKredBIC(_PmtInfCount).Length = 0 And _SEPAFormat <> SEPAFormat.RB6 Then
                        strReturn = strReturn & AddSpace(9) & "<Othr><Id>NOTPROVIDED</Id></Othr>" & AddCrLf()
                    ElseIf _SEPAFormat >= 4 Then
                        strReturn = strReturn & AddSpace(9) & "<BICFI>" & _DebKredBIC(_PmtInfCount) & "</BICFI>" & AddCrLf()
                    ElseIf Right(_painVersion1, 3) <> ".08" And Right(_painVersion1, 3) <> ".09" Then
                        strReturn = strReturn & AddSpace(9) & "<BIC>" & _DebKredBIC(_PmtInfCount) & "</BIC>" & AddCrLf()
                    Else
                        strReturn = strReturn & AddSpace(9) & "<BICFI>" & _DebKredBIC(_PmtInfCount) & "</BICFI>" & AddCrLf()
                    End If

                    strReturn = strReturn & AddSpace(7) & "</FinInstnId>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "</DbtrAgt>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<ChrgBr>SLEV</ChrgBr>" & AddCrLf()

                Case Else       'Lastschrift, Kz="L"
                    ' Direct debit block. strTxt now holds the sequence type text from GetSeqType
                    ' and is used below for SeqTp and the NONE check.
                    Dim strLcCd As String = "CORE"
                    strTxt = GetSeqType(SeqType, "")

                    'batchbooking: pmtinfcount>0, use Content from Orig
                    'orig: pmtinfcount = 0
                    _creditorIds.Add(CdtrId.ToUpper())

                    ' The local instrument is fixed by the first block, and later blocks reuse
                    ' _localInstrumentCode whatever LcCode they pass. COR1 is written as CORE for
                    ' format values of 3 or more; any value other than B2B or COR1 gives CORE.
                    If _PmtInfCount = 0 Then
                        If LcCode = SEPACode.B2B Then
                            strLcCd = "B2B"
                        ElseIf LcCode = SEPACode.COR1 Then
                            If _SEPAFormat >= 3 Then
                                strLcCd = "CORE"
                            Else
                                strLcCd = "COR1"
                            End If
                        End If
                        _localInstrumentCode = strLcCd
                    Else
                        strLcCd = _localInstrumentCode
                    End If

                    'batchbooking: pmtinfcount>0
                    'orig: pmtinfcount = 0
                    _PmtSeqType.Add(strTxt)
                    ' _SeqType always holds the sequence type of the most recent block, while
                    ' _PmtSeqType keeps one entry per block.
                    _SeqType = strTxt

                    ' A direct debit header uses _painVersion8 and the CstmrDrctDbtInitn root.
                    ' Otherwise it has the same structure and empty placeholders as the credit
                    ' transfer header.
                    If _PmtInfCount = 0 Then
                        strReturn = "<?xml version=""1.0"" encoding=""UTF-8""?>" & AddCrLf()
                        strReturn = strReturn & "<Document xmlns=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion8 & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion8 & " " & _painVersion8 & ".xsd"">" & AddCrLf()
                        strReturn = strReturn & AddSpace(1) & "<CstmrDrctDbtInitn>" & AddCrLf()
                        strReturn = strReturn & AddSpace(3) & "<GrpHdr>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<MsgId>" & _MsgId & "</MsgId>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<CreDtTm>" & GetCurrentDateTime() & "</CreDtTm>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<NbOfTxs></NbOfTxs>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<CtrlSum></CtrlSum>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "<InitgPty>" & AddCrLf()
                        strReturn = strReturn & AddSpace(7) & "<Nm>" & _InitgPtyName & "</Nm>" & AddCrLf()
                        If _InitgPtyOrgId.Length > 0 Then
                            strReturn = strReturn & AddSpace(7) & "<Id><OrgId><Othr><Id>" & _InitgPtyOrgId & "</Id></Othr></OrgId></Id>" & AddCrLf()
                        ElseIf _InitgPtyPrvtId.Length > 0 Then
                            strReturn = strReturn & AddSpace(7) & "<Id><PrvtId><Othr><Id>" & _InitgPtyPrvtId & "</Id></Othr></PrvtId></Id>" & AddCrLf()
                        End If
                        strReturn = strReturn & AddSpace(5) & "</InitgPty>" & AddCrLf()
                        strReturn = strReturn & AddSpace(3) & "</GrpHdr>" & AddCrLf()
                    End If

                    strReturn = strReturn & AddSpace(3) & "<PmtInf1>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<PmtInfId>" & _paymentInfoIds(_PmtInfCount) & "</PmtInfId>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<PmtMtd>DD</PmtMtd>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<BtchBookg>" & IIf(_BatchBooking, "true", "false") & "</BtchBookg>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<NbOfTxs1></NbOfTxs1>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<CtrlSum1></CtrlSum1>" & AddCrLf()
                    'add if not none
                    If _SEPAFormat < 3 Or strTxt <> "NONE" Then
                        strReturn = strReturn & AddSpace(5) & "<PmtTpInf>" & AddCrLf()
                        strReturn = strReturn & AddSpace(7) & "<SvcLvl>" & AddCrLf()
                        strReturn = strReturn & AddSpace(9) & "<Cd>SEPA</Cd>" & AddCrLf()
                        strReturn = strReturn & AddSpace(7) & "</SvcLvl>" & AddCrLf()
                        strReturn = strReturn & AddSpace(7) & "<LclInstrm>" & AddCrLf()
                        strReturn = strReturn & AddSpace(9) & "<Cd>" & strLcCd & "</Cd>" & AddCrLf()
                        strReturn = strReturn & AddSpace(7) & "</LclInstrm>" & AddCrLf()
                        strReturn = strReturn & AddSpace(7) & "<SeqTp>" & strTxt & "</SeqTp>" & AddCrLf()
                        strReturn = strReturn & AddSpace(5) & "</PmtTpInf>" & AddCrLf()
                    End If

                    ' The collection date is always a plain date; any time stored for the block is
                    ' not written for direct debits.
                    strReturn = strReturn & AddSpace(5) & "<ReqdColltnDt>" & _ExctnDate(_PmtInfCount) & "</ReqdColltnDt>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<Cdtr>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "<Nm>" & _DebKredName(_PmtInfCount) & "</Nm>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "</Cdtr>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<CdtrAcct>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "<Id>" & AddCrLf()
                    strReturn = strReturn & AddSpace(9) & "<IBAN>" & _DebKredIBAN(_PmtInfCount) & "</IBAN>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "</Id>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "</CdtrAcct>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<CdtrAgt>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "<FinInstnId>" & AddCrLf()
                    'AttrBIC
                    If _DebKredBIC(_PmtInfCount).Length = 0 And _SEPAFormat <> SEPAFormat.RB6 Then
                        strReturn = strReturn & AddSpace(9) & "<Othr><Id>NOTPROVIDED</Id></Othr>" & AddCrLf()
                    ElseIf _SEPAFormat >= 4 Then
                        strReturn = strReturn & AddSpace(9) & "<BICFI>" & _DebKredBIC(_PmtInfCount) & "</BICFI>" & AddCrLf()
                    Else
                        strReturn = strReturn & AddSpace(9) & "<BIC>" & _DebKredBIC(_PmtInfCount) & "</BIC>" & AddCrLf()
                    End If

                    strReturn = strReturn & AddSpace(7) & "</FinInstnId>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "</CdtrAgt>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "<ChrgBr>SLEV</ChrgBr>" & AddCrLf()
                    ' The creditor scheme id comes from the upper-cased CdtrId stored for this
                    ' block.
                    strReturn = strReturn & AddSpace(5) & "<CdtrSchmeId>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "<Id>" & AddSpace(5) & AddCrLf()
                    strReturn = strReturn & AddSpace(9) & "<PrvtId>" & AddCrLf()
                    strReturn = strReturn & AddSpace(11) & "<Othr>" & AddCrLf()
                    strReturn = strReturn & AddSpace(13) & "<Id>" & _creditorIds(_PmtInfCount) & "</Id>" & AddCrLf()
                    strReturn = strReturn & AddSpace(13) & "<SchmeNm>" & AddCrLf()
                    strReturn = strReturn & AddSpace(15) & "<Prtry>SEPA</Prtry>" & AddCrLf()
                    strReturn = strReturn & AddSpace(13) & "</SchmeNm>" & AddCrLf()
                    strReturn = strReturn & AddSpace(11) & "</Othr>" & AddCrLf()
                    strReturn = strReturn & AddSpace(9) & "</PrvtId>" & AddCrLf()
                    strReturn = strReturn & AddSpace(7) & "</Id>" & AddCrLf()
                    strReturn = strReturn & AddSpace(5) & "</CdtrSchmeId>" & AddCrLf()
            End Select

            ' The counter advances only when WriteXml accepts the block, so the next call closes
            ' this block. On failure the counter stays put and the call returns
            ' ErrorSEPAWriteData.
            If WriteXml(strReturn, False) Then
                If _PmtInfCount = 0 Then
                    ' _Data is replaced with a new empty list only when the first block is
                    ' written.
                    _Data = New List(Of String)
                End If
                _PmtInfCount += 1
                _FileInitOk = True
                retVal = True
            Else
                _FileInitOk = False
                _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
                retVal = False
            End If
            Return retVal
        End Function
        ''' <summary>
        ''' No mandate: forwards an empty mandate id and Date.MinValue as the mandate date to the
        ''' eight-argument overload.
        ''' </summary>
        Public Function FileAddRec(ByVal PmtId As String, ByVal PmtAmt As Double,
                                   ByVal Name As String, ByVal IBAN As String, ByVal BIC As String,
                                   ByVal RmtInf As String) As Boolean
            Return FileAddRec(PmtId, PmtAmt, Name, IBAN, BIC, RmtInf, "", Date.MinValue)
        End Function
        Public Function FileAddRec(ByVal PmtId As String, ByVal PmtAmt As Double,
                                   ByVal Name As String, ByVal IBAN As String, ByVal BIC As String,
                                   ByVal RmtInf As String, ByVal MndtId As String) As Boolean
            ' Passes Date.MinValue as the mandate date and -1 cast to SEPASeqType as the sequence
            ' type.
            Return FileAddRec(PmtId, PmtAmt, Name, IBAN, BIC, RmtInf, MndtId, Date.MinValue, CType(-1, SEPASeqType))
        End Function
        ''' <summary>
        ''' Passes -1 cast to SEPASeqType as the sequence type and leaves its handling to the
        ''' receiving overload.
        ''' </summary>
        Public Function FileAddRec(ByVal PmtId As String, ByVal PmtAmt As Double,
                                   ByVal Name As String, ByVal IBAN As String, ByVal BIC As String,
                                   ByVal RmtInf As String, ByVal MndtId As String, ByVal MndtDt As Date) As Boolean
            Return FileAddRec(PmtId, PmtAmt, Name, IBAN, BIC, RmtInf, MndtId, MndtDt, CType(-1, SEPASeqType))
        End Function

    End Class
End Class
