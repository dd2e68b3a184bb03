' Builds a SEPA payment-initiation XML message block by block, as a credit transfer (kind "G") or
' a direct debit (kind "L"). FileInit opens one payment-information block per ordering or
' collecting account, and writes the XML declaration and group header before the first block.
' Every later call first closes the block that is still open, in the output file or in the
' in-memory builder: it fills in the block's transaction count and control sum, or cuts the block
' out if it has no transactions. Per-block values sit in parallel lists indexed by _PmtInfCount,
' so they must grow in step with that counter. The running totals _SumDatenLast and _SumBetragLast
' are credited to whichever block is open when the next FileInit closes it. The FileAddRec
' overloads fill in default arguments and forward to a fuller overload.
Imports System.IO
Imports System.Text

Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class SEPA


        ''' <summary>
        ''' Replaced by a new empty list only after the first block has been written successfully,
        ''' so it starts empty for each new message.
        ''' </summary>
        Private _Data As List(Of String)
        ''' <summary>
        ''' True once the open block has been finished, so a FileInit that fails validation after
        ''' closing does not close the same block a second time on a retry. It is reset to False
        ''' after each successful block write.
        ''' </summary>
        Private _PmtInfClosed As Boolean

        ''' <summary>
        ''' Validates the inputs, closes the previous block when needed, records the per-block
        ''' values and appends the new block's XML through WriteXml. Returns False with _ErrCode set
        ''' at the first failing check, and True only after the block has been written. Kz is read
        ''' only on the first call, so every later block keeps the first call's payment kind.
        ''' </summary>
        Public Function FileInit(Kz As String, Name As String, KtoInh As String, IBAN As String, BIC As String, RefId As String, Datum As DateTime, CdtrId As String, LcCode As SEPACode, SeqType As SEPASeqType) As Boolean


            ' Cleared at the start, and set to True again only at the very end after a successful
            ' write, so any early Return leaves the object marked as not initialised.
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

            Dim ExctnDate As String
            Dim ExctnTime As String
            Dim InitgPtyName As String
            Dim xml As String = ""
            Dim dat As String = ""

            ' A count of zero means no block has been written yet, so the message-level data is
            ' checked here. Otherwise the open block is finished first, unless that has already
            ' been done.
            If _PmtInfCount = 0 Then
                'first call --> get and test header data
                PaymentKind = Kz
                If PaymentKind <> "L" And PaymentKind <> "G" Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPABadKz
                    Return False
                End If
                ' A message id set before the call is kept. Otherwise one is derived from the
                ' current time, in the form "ID-" followed by the yyMMdd-HHmmss value.
                If String.IsNullOrEmpty(_MsgId) Then
                    _MsgId = "ID-" & Date.Now.ToString("yyMMdd-HHmmss")
                End If
                ' The initiating party name is converted with MakeASCII and limited to 70
                ' characters. If the result is empty, the whole message is rejected.
                _InitgPtyName = MakeASCII(Name, True, 70, True)
                If _InitgPtyName.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoInitgPtyNm
                    Return False
                End If
                _serviceLevel = _ServiceLevelCode
            ElseIf Not _PmtInfClosed Then
                'subsequent call --> finish last account block 
                Try
                    'Xml -->
                    If Not String.IsNullOrEmpty(_Filename) Then
                        ' WriteXml with an empty string and True must succeed before the file is
                        ' read back and rewritten. On False the method fails with
                        ' ErrorSEPAWriteData, and the block stays open so a later call can try
                        ' again.
                        If Me.WriteXml("", True) Then
                            'die Datei ist geschlossen 
                            'datei einlesen
                            dat = File.ReadAllText(_Filename, _Encoding)
                            'letztes </PmtInf1> anfügen
                            dat = dat & AddSpace(3) & "</PmtInf1>" & AddCrLf()
                            'Anzahl der Sätze (bzw. der Sub-Dateien bei CORE/B2B format) und Summe einsetzen 
                            dat = dat.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
                            ' The amount is formatted with two decimals, and a decimal comma from
                            ' the current culture becomes a point. For example, 1234.5 gives
                            ' "1234.50", because the "0.00" pattern adds no group separators.
                            dat = dat.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
                            ' Only the still-open block carries the "1" placeholders and tags.
                            ' Earlier blocks had theirs replaced when they were closed, so these
                            ' replacements touch exactly one block.
                            If _SumDatenLast = 0 Then
                                'wenn letzter Account leer ist --> alle <PmtInfX>-Kennzeichen und Anzahl & Summe entfernen 
                                ' ansonsten nur <PmtInf1> durch <PmtInf> ersetzen 
                                Dim tmpIndPmtInf = dat.IndexOf(AddSpace(3) & "<PmtInf1>")
                                ' "</PmtInf1>" is 10 characters long. The cut below therefore runs
                                ' from the indented opening tag through the closing tag and its
                                ' trailing line break.
                                Dim tmpIndPmtInf_end = dat.IndexOf("</PmtInf1>")
                                If tmpIndPmtInf >= 0 And tmpIndPmtInf_end >= 0 Then
                                    ' This removes the empty block, including its placeholders,
                                    ' from the text that is written back. The per-block totals
                                    ' below are still recorded, with a count of 0.
                                    dat = dat.Substring(0, tmpIndPmtInf) & dat.Substring(tmpIndPmtInf_end + 10 + AddCrLf().Length)
                                End If
                            Else
                                ' A block that has transactions keeps its content, and only its
                                ' tags are renamed to the final element name.
                                dat = dat.Replace("<PmtInf1>", "<PmtInf>")
                                dat = dat.Replace("</PmtInf1>", "</PmtInf>")
                            End If
                        Else
                            _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
                            Return False
                        End If
                    Else
                        'letztes </PmtInf1> anfügen
                        _XMLData.Append(AddSpace(3) & "</PmtInf1>" & AddCrLf())
                        'Anzahl der Sätze (bzw. der Sub-Dateien bei CORE/B2B format) und Summe einsetzen 
                        _XMLData.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
                        ' The in-memory builder gets the same count and sum substitutions as the
                        ' file text above.
                        _XMLData.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")

                        If _SumDatenLast = 0 Then
                            'wenn letzter Account leer ist --> alle <PmtInfX>-Kennzeichen und Anzahl & Summe entfernen 
                            ' ansonsten nur <PmtInf1> durch <PmtInf> ersetzen 
                            Dim tmpIndPmtInf = _XMLData.ToString.IndexOf(AddSpace(3) & "<PmtInf1>")
                            Dim tmpIndPmtInf_end = _XMLData.ToString.IndexOf("</PmtInf1>")
                            If tmpIndPmtInf >= 0 And tmpIndPmtInf_end >= 0 Then
                                'daten löschen 
                                _XMLData.Remove(tmpIndPmtInf, tmpIndPmtInf_end - tmpIndPmtInf + 10 + AddCrLf().Length)
                            End If
                        Else
                            _XMLData.Replace("<PmtInf1>", "<PmtInf>")
                            _XMLData.Replace("</PmtInf1>", "</PmtInf>")

                        End If

                    End If
                    ' Totals are appended once per closed block, including empty ones. These lists
                    ' therefore line up with the blocks that were opened, not only with those that
                    ' stay in the XML.
                    _PmtSumDaten.Add(_SumDatenLast)
                    _PmtSumBetrag.Add(_SumBetragLast)
                    _SumDatenLast = 0
                    _SumBetragLast = 0

                    ' With a file target, the edited text replaces the whole file and the builder
                    ' is emptied. With no file name, the edits made to _XMLData above are the
                    ' result.
                    If Not String.IsNullOrEmpty(_Filename) Then
                        File.WriteAllText(_Filename, dat, _Encoding)
                        _XMLData = New StringBuilder
                    End If
                    ' Any exception while closing leaves this flag False, so the close is
                    ' attempted again on the next call.
                    _PmtInfClosed = True
                Catch ex As Exception
                    _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
                    Return False
                End Try
            End If

            'account holder
            InitgPtyName = MakeASCII(KtoInh, True, 70, True)

            'nkto
            IBAN = SetIBAN(IBAN)
            ' SetIBAN returns an empty string for an IBAN it rejects, and that case stops the
            ' call.
            If IBAN.Length = 0 Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPABadIBAN
                Return False
            End If

            'blz
            BIC = BIC.ToUpper
            ' Under RB6 a BIC is required. In other formats an empty BIC is allowed and later
            ' written as "NOTPROVIDED". A BIC that is given must have 8 or 11 characters.
            If BIC.Length > 0 Or _SEPAFormat = SEPAFormat.RB6 Then
                If BIC.Length <> 8 And BIC.Length <> 11 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
                    Return False
                End If
            End If

            ' The account-holder name is required for both kinds. Only the error code differs:
            ' debtor for transfers, creditor for debits. Debits also need a creditor id.
            If PaymentKind = "G" Then
                If InitgPtyName.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoDbtrNm
                    Return False
                End If
            Else
                If InitgPtyName.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoCdtrNm
                    Return False
                End If
                CdtrId = CdtrId.ToUpper
                If CdtrId.Length < 1 Then
                    _ErrCode = renvefenDTAErrCode.ErrorSEPANoCdtrId
                    Return False
                End If
            End If

            ExctnDate = ""
            ExctnTime = ""
            ' New date and time entries start as copies of the first block's values. For the first
            ' block, index 0 must already exist, because it is assigned and not added.
            If _PmtInfCount > 0 Then
                'init the new PmtInf-array entries with the values from the first account 
                _ExctnDate.Add(_ExctnDate(0))
                _ExctnTime.Add(_ExctnTime(0))
            End If
            ' A year before 2000, such as Date.MinValue, counts as "no date given", and the first
            ' block's date and time are used.
            If Datum.Year < 2000 Then
                ExctnDate = _ExctnDate(0)
                ExctnTime = _ExctnTime(0)
            Else
                ExctnDate = Datum.ToString("yyyy-MM-dd")
                ' A time is stored only when it is not midnight. For example, 00:00 gives a
                ' date-only block, while 09:15 gives "09:15".
                If Not (Datum.Hour = 0 And Datum.Minute = 0) Then
                    ExctnTime = Datum.ToString("HH:mm")
                End If
            End If
            _ExctnDate(_PmtInfCount) = ExctnDate
            _ExctnTime(_PmtInfCount) = ExctnTime
            If Len(ExctnTime) > 0 Then
                ' dat is reused here for the UTC timestamp of the block's date and time, which
                ' may come from CreateFile. For example, 14:30 local at UTC+1 gives "...T13:30:00.000Z".
                dat = Replace(CDate(ExctnDate & " " & ExctnTime).ToUniversalTime().ToString("yyyy-MM-dd HH:mm:ss"), " ", "T") & ".000Z"
            Else
                dat = ""
            End If

            If _PmtInfCount > 0 Then
                'init the new PmtInf-array entries with the values from the first account 
                PaymentInfoIds.Add("")
            End If
            ' A blank RefId keeps the existing entry. A block without a preset id gets one
            ' generated from its block number, e.g. "0002" for the second block.
            If RefId.Trim.Length > 0 Then
                PaymentInfoIds(_PmtInfCount) = RefId.Trim
            ElseIf PaymentInfoIds(_PmtInfCount).Length = 0 Then
                PaymentInfoIds(_PmtInfCount) = modBasic.FillString(CStr(_PmtInfCount + 1), 4, "0", Ausrichtung.Rechts)
            End If
            ' These three lists get one entry per block at index _PmtInfCount. They are removed
            ' again below if the write fails.
            _DebKredName.Add(InitgPtyName)
            _DebKredBIC.Add(BIC)
            _DebKredIBAN.Add(IBAN)

            xml = ""
            If PaymentKind = "G" Then
                If _PmtInfCount = 0 Then
                    ' For a v30 real-time transfer, the last three characters of _painVersion1 are
                    ' replaced with ".08". This changes the field itself, so the namespace and
                    ' schema location below use the adjusted version.
                    If _SEPAFormat = SEPAFormat.v30 And _RealTime Then
                        If Right(_painVersion1, 3) <> ".08" Then
                            _painVersion1 = Left(_painVersion1, Len(_painVersion1) - 3) & ".08"
                        End If
                    End If

                    xml = "<?xml version=""1.0"" encoding=""UTF-8""?>" & AddCrLf()
                    xml = xml & "<Document xmlns=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion1 & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion1 & " " & _painVersion1 & ".xsd"">" & AddCrLf()
                    xml = xml & AddSpace(1) & "<CstmrCdtTrfInitn>" & AddCrLf()
                    xml = xml & AddSpace(3) & "<GrpHdr>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<MsgId>" & _MsgId & "</MsgId>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<CreDtTm>" & GetCurrentDateTime() & "</CreDtTm>" & AddCrLf()
                    ' The message-level NbOfTxs and CtrlSum are left empty here. The closing step
                    ' in this method fills only the block-level "1" placeholders.
                    xml = xml & AddSpace(5) & "<NbOfTxs></NbOfTxs>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<CtrlSum></CtrlSum>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<InitgPty>" & AddCrLf()
                    xml = xml & AddSpace(7) & "<Nm>" & _InitgPtyName & "</Nm>" & AddCrLf()
                    ' An organisation id takes precedence over a private id. If neither is set,
                    ' InitgPty has only a name.
                    If _InitgPtyOrgId.Length > 0 Then
                        xml = xml & AddSpace(7) & "<Id><OrgId><Othr><Id>" & _InitgPtyOrgId & "</Id></Othr></OrgId></Id>" & AddCrLf()
                    ElseIf _InitgPtyPrvtId.Length > 0 Then
                        xml = xml & AddSpace(7) & "<Id><PrvtId><Othr><Id>" & _InitgPtyPrvtId & "</Id></Othr></PrvtId></Id>" & AddCrLf()
                    End If
                    xml = xml & AddSpace(5) & "</InitgPty>" & AddCrLf()
                    xml = xml & AddSpace(3) & "</GrpHdr>" & AddCrLf()
                End If

                xml = xml & AddSpace(3) & "<PmtInf1>" & AddCrLf() '<PmtInf1> <PmtInf> is needed for NULL-files!
                xml = xml & AddSpace(5) & "<PmtInfId>" & PaymentInfoIds(_PmtInfCount) & "</PmtInfId>" & AddCrLf() 'Referenz für Sammelbuchung
                xml = xml & AddSpace(5) & "<PmtMtd>TRF</PmtMtd>" & AddCrLf() '="Überweisung"
                xml = xml & AddSpace(5) & "<BtchBookg>" & IIf(_BatchBooking, "true", "false") & "</BtchBookg>" & AddCrLf() 'Sammelbuchung: "true/false"
                ' These placeholders, together with the PmtInf1 tags, mark the block as still
                ' open. The closing step on the next FileInit call finds them by exact text, so
                ' their spelling must not change.
                xml = xml & AddSpace(5) & "<NbOfTxs1></NbOfTxs1>" & AddCrLf()
                xml = xml & AddSpace(5) & "<CtrlSum1></CtrlSum1>" & AddCrLf()
                xml = xml & AddSpace(5) & "<PmtTpInf>" & AddCrLf()
                ' RB6 writes no InstrPrty. Other formats write HIGH only for SEPAInstrPrty.HIGH
                ' and NORM otherwise.
                If _SEPAFormat <> SEPAFormat.RB6 Then
                    If _InstrPrty = SEPAInstrPrty.HIGH Then
                        xml = xml & AddSpace(5) & "<InstrPrty>HIGH</InstrPrty>" & AddCrLf()
                    Else
                        xml = xml & AddSpace(5) & "<InstrPrty>NORM</InstrPrty>" & AddCrLf()
                    End If
                End If
                xml = xml & AddSpace(7) & "<SvcLvl>" & AddCrLf()
                xml = xml & AddSpace(9) & "<Cd>" & _serviceLevel & "</Cd>" & AddCrLf()
                xml = xml & AddSpace(7) & "</SvcLvl>" & AddCrLf()
                ' The INST local instrument applies to v30 and later formats with real-time on.
                ' The pain-version override above applies to v30 only.
                If _SEPAFormat >= SEPAFormat.v30 AndAlso _RealTime Then
                    xml = xml & AddSpace(7) & "<LclInstrm><Cd>INST</Cd></LclInstrm>" & AddCrLf()
                End If
                xml = xml & AddSpace(5) & "</PmtTpInf>" & AddCrLf()
                ' The requested execution date takes one of four shapes: a bare date for RB6 and
                ' pre-v31 non-real-time formats, a Dt wrapper for v31 and later, and DtTm with the
                ' UTC timestamp when the block is real-time and has a time.
                If _SEPAFormat = SEPAFormat.RB6 Then
                    xml = xml & AddSpace(5) & "<ReqdExctnDt>" & _ExctnDate(_PmtInfCount) & "</ReqdExctnDt>" & AddCrLf() 'Abbuchungsdatum
                Else
                    If (_SEPAFormat >= SEPAFormat.v30 And _RealTime) Then
                        If Len(_ExctnTime(_PmtInfCount)) > 0 Then
                            xml = xml & AddSpace(5) & "<ReqdExctnDt><DtTm>" & dat & "</DtTm></ReqdExctnDt>" & AddCrLf()
                        Else
                            xml = xml & AddSpace(5) & "<ReqdExctnDt><Dt>" & _ExctnDate(_PmtInfCount) & "</Dt></ReqdExctnDt>" & AddCrLf()
                        End If
                    Else
                        If _SEPAFormat >= SEPAFormat.v31 Then
                            xml = xml & AddSpace(5) & "<ReqdExctnDt><Dt>" & _ExctnDate(_PmtInfCount) & "</Dt></ReqdExctnDt>" & AddCrLf()
                        Else
                            xml = xml & AddSpace(5) & "<ReqdExctnDt>" & _ExctnDate(_PmtInfCount) & "</ReqdExctnDt>" & AddCrLf()
                        End If
                    End If
                End If
                xml = xml & AddSpace(5) & "<Dbtr>" & AddCrLf()
                xml = xml & AddSpace(7) & "<Nm>" & _DebKredName(_PmtInfCount) & "</Nm>" & AddCrLf()
                xml = xml & AddSpace(5) & "</Dbtr>" & AddCrLf()
                xml = xml & AddSpace(5) & "<DbtrAcct>" & AddCrLf()
                xml = xml & AddSpace(7) & "<Id>" & AddCrLf()
                xml = xml & AddSpace(9) & "<IBAN>" & _DebKredIBAN(_PmtInfCount) & "</IBAN>" & AddCrLf()
                xml = xml & AddSpace(7) & "</Id>" & AddCrLf()
                xml = xml & AddSpace(5) & "</DbtrAcct>" & AddCrLf()
                xml = xml & AddSpace(5) & "<DbtrAgt>" & AddCrLf()
                xml = xml & AddSpace(7) & "<FinInstnId>" & AddCrLf()
                ' Under RB6 the BIC is always present, because of the length check above.
                ' Otherwise an empty BIC becomes an "Othr" id of NOTPROVIDED. A given BIC is
                ' written as BICFI for v31 and later, or for pain versions ending in ".08" or
                ' ".09", and as BIC for the rest.
                If _SEPAFormat = SEPAFormat.RB6 Then
                    xml = xml & AddSpace(9) & "<BIC>" & _DebKredBIC(_PmtInfCount) & "</BIC>" & AddCrLf()
                ElseIf _DebKredBIC(_PmtInfCount).Length = 0 Then
                    xml = xml & AddSpace(9) & "<Othr><Id>NOTPROVIDED</Id></Othr>" & AddCrLf()
                Else
                    If _SEPAFormat >= SEPAFormat.v31 Then
                        xml = xml & AddSpace(9) & "<BICFI>" & _DebKredBIC(_PmtInfCount) & "</BICFI>" & AddCrLf()
                    Else
                        If Right(_painVersion1, 3) = ".08" Or Right(_painVersion1, 3) = ".09" Then
                            'Version 2.08/2.09 verwendet auch BICFI
                            xml = xml & AddSpace(9) & "<BICFI>" & _DebKredBIC(_PmtInfCount) & "</BICFI>" & AddCrLf()
                        Else
                            xml = xml & AddSpace(9) & "<BIC>" & _DebKredBIC(_PmtInfCount) & "</BIC>" & AddCrLf()
                        End If
                    End If
                End If
                xml = xml & AddSpace(7) & "</FinInstnId>" & AddCrLf()
                xml = xml & AddSpace(5) & "</DbtrAgt>" & AddCrLf()
                xml = xml & AddSpace(5) & "<ChrgBr>SLEV</ChrgBr>" & AddCrLf() 'Gebührenteilung="Jeder trägt seine Kosten"
            Else
                Dim SeqTp As String
                Dim LclInstrm As String

                LclInstrm = "CORE" 'BasisLastschrift ("CORE", "")
                ' Calls GetSeqType with the requested sequence type and an empty string. The
                ' result is stored per block and also written as SeqTp.
                SeqTp = GetSeqType(SeqType, "")

                ' One creditor id is added per debit block at index _PmtInfCount. It is removed
                ' again if the write fails.
                CreditorIds.Add(CdtrId.ToUpper)

                ' The local instrument is decided only for the first block and kept in
                ' LocalInstrumentCode. Later blocks reuse it whatever LcCode they pass. COR1 is
                ' written as CORE from v30 on.
                If _PmtInfCount = 0 Then
                    If LcCode = SEPACode.B2B Then
                        LclInstrm = "B2B"
                    ElseIf LcCode = SEPACode.COR1 Then
                        If _SEPAFormat >= SEPAFormat.v30 Then
                            LclInstrm = "CORE"
                        Else
                            LclInstrm = "COR1"
                        End If
                    End If
                    LocalInstrumentCode = LclInstrm
                Else
                    LclInstrm = LocalInstrumentCode
                End If
                _PmtSeqType.Add(SeqTp)
                ' _SeqType always holds the most recent block's sequence type, while _PmtSeqType
                ' keeps one entry per block.
                _SeqType = SeqTp

                If _PmtInfCount = 0 Then
                    xml = "<?xml version=""1.0"" encoding=""UTF-8""?>" & AddCrLf()
                    ' Direct debits use _painVersion8 for the namespace and schema location, while
                    ' transfers use _painVersion1.
                    xml = xml & "<Document xmlns=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion8 & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""urn:iso:std:iso:20022:tech:xsd:" & _painVersion8 & " " & _painVersion8 & ".xsd"">" & AddCrLf()
                    xml = xml & AddSpace(1) & "<CstmrDrctDbtInitn>" & AddCrLf()
                    xml = xml & AddSpace(3) & "<GrpHdr>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<MsgId>" & _MsgId & "</MsgId>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<CreDtTm>" & GetCurrentDateTime() & "</CreDtTm>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<NbOfTxs></NbOfTxs>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<CtrlSum></CtrlSum>" & AddCrLf()
                    xml = xml & AddSpace(5) & "<InitgPty>" & AddCrLf()
                    xml = xml & AddSpace(7) & "<Nm>" & _InitgPtyName & "</Nm>" & AddCrLf()
                    If _InitgPtyOrgId.Length > 0 Then
                        xml = xml & AddSpace(7) & "<Id><OrgId><Othr><Id>" & _InitgPtyOrgId & "</Id></Othr></OrgId></Id>" & AddCrLf()
                    ElseIf _InitgPtyPrvtId.Length > 0 Then
                        xml = xml & AddSpace(7) & "<Id><PrvtId><Othr><Id>" & _InitgPtyPrvtId & "</Id></Othr></PrvtId></Id>" & AddCrLf()
                    End If
                    xml = xml & AddSpace(5) & "</InitgPty>" & AddCrLf()
                    xml = xml & AddSpace(3) & "</GrpHdr>" & AddCrLf()
                End If

                xml = xml & AddSpace(3) & "<PmtInf1>" & AddCrLf() '<PmtInf1> <PmtInf> is needed for NULL-files!
                xml = xml & AddSpace(5) & "<PmtInfId>" & PaymentInfoIds(_PmtInfCount) & "</PmtInfId>" & AddCrLf() 'Referenz für Sammelbuchung
                xml = xml & AddSpace(5) & "<PmtMtd>DD</PmtMtd>" & AddCrLf() '="Lastschrift"
                xml = xml & AddSpace(5) & "<BtchBookg>" & IIf(_BatchBooking, "true", "false") & "</BtchBookg>" & AddCrLf() 'Sammelbuchung: "true/false"
                xml = xml & AddSpace(5) & "<NbOfTxs1></NbOfTxs1>" & AddCrLf()
                xml = xml & AddSpace(5) & "<CtrlSum1></CtrlSum1>" & AddCrLf()
                ' PmtTpInf is left out only when the format is v30 or later and the sequence type
                ' is "NONE". Older formats always write it.
                If (_SEPAFormat >= SEPAFormat.v30) = False Or SeqTp <> "NONE" Then
                    xml = xml & AddSpace(5) & "<PmtTpInf>" & AddCrLf()
                    xml = xml & AddSpace(7) & "<SvcLvl>" & AddCrLf()
                    xml = xml & AddSpace(9) & "<Cd>SEPA</Cd>" & AddCrLf()
                    xml = xml & AddSpace(7) & "</SvcLvl>" & AddCrLf()

                    xml = xml & AddSpace(7) & "<LclInstrm>" & AddCrLf()
                    xml = xml & AddSpace(9) & "<Cd>" & LclInstrm & "</Cd>" & AddCrLf()
                    xml = xml & AddSpace(7) & "</LclInstrm>" & AddCrLf()

                    xml = xml & AddSpace(7) & "<SeqTp>" & SeqTp & "</SeqTp>" & AddCrLf()
                    xml = xml & AddSpace(5) & "</PmtTpInf>" & AddCrLf()
                End If
                xml = xml & AddSpace(5) & "<ReqdColltnDt>" & _ExctnDate(_PmtInfCount) & "</ReqdColltnDt>" & AddCrLf() 'Abbuchungsdatum
                xml = xml & AddSpace(5) & "<Cdtr>" & AddCrLf()
                xml = xml & AddSpace(7) & "<Nm>" & _DebKredName(_PmtInfCount) & "</Nm>" & AddCrLf()
                xml = xml & AddSpace(5) & "</Cdtr>" & AddCrLf()
                xml = xml & AddSpace(5) & "<CdtrAcct>" & AddCrLf()
                xml = xml & AddSpace(7) & "<Id>" & AddCrLf()
                xml = xml & AddSpace(9) & "<IBAN>" & _DebKredIBAN(_PmtInfCount) & "</IBAN>" & AddCrLf()
                xml = xml & AddSpace(7) & "</Id>" & AddCrLf()
                xml = xml & AddSpace(5) & "</CdtrAcct>" & AddCrLf()
                xml = xml & AddSpace(5) & "<CdtrAgt>" & AddCrLf()
                xml = xml & AddSpace(7) & "<FinInstnId>" & AddCrLf()
                ' The rules match the transfer branch, except there is no BICFI fallback for pain
                ' versions ending in ".08" or ".09" below v31.
                If _SEPAFormat = SEPAFormat.RB6 Then
                    xml = xml & AddSpace(9) & "<BIC>" & _DebKredBIC(_PmtInfCount) & "</BIC>" & AddCrLf()
                ElseIf _DebKredBIC(_PmtInfCount).Length = 0 Then
                    xml = xml & AddSpace(9) & "<Othr><Id>NOTPROVIDED</Id></Othr>" & AddCrLf()
                Else
                    If _SEPAFormat >= SEPAFormat.v31 Then
                        xml = xml & AddSpace(9) & "<BICFI>" & _DebKredBIC(_PmtInfCount) & "</BICFI>" & AddCrLf()
                    Else
                        xml = xml & AddSpace(9) & "<BIC>" & _DebKredBIC(_PmtInfCount) & "</BIC>" & AddCrLf()
                    End If
                End If
                xml = xml & AddSpace(7) & "</FinInstnId>" & AddCrLf()
                xml = xml & AddSpace(5) & "</CdtrAgt>" & AddCrLf()
                xml = xml & AddSpace(5) & "<ChrgBr>SLEV</ChrgBr>" & AddCrLf() 'Gebührenteilung="Jeder trägt seine Kosten"

                xml = xml & AddSpace(5) & "<CdtrSchmeId>" & AddCrLf()
                xml = xml & AddSpace(7) & "<Id>" & AddSpace(5) & AddCrLf()
                xml = xml & AddSpace(9) & "<PrvtId>" & AddCrLf()
                xml = xml & AddSpace(11) & "<Othr>" & AddCrLf()
                ' The creditor id comes from this block's list entry, which was uppercased when it
                ' was added.
                xml = xml & AddSpace(13) & "<Id>" & CreditorIds(_PmtInfCount) & "</Id>" & AddCrLf()
                xml = xml & AddSpace(13) & "<SchmeNm>" & AddCrLf()
                xml = xml & AddSpace(15) & "<Prtry>SEPA</Prtry>" & AddCrLf()
                xml = xml & AddSpace(13) & "</SchmeNm>" & AddCrLf()
                xml = xml & AddSpace(11) & "</Othr>" & AddCrLf()
                xml = xml & AddSpace(9) & "</PrvtId>" & AddCrLf()
                xml = xml & AddSpace(7) & "</Id>" & AddCrLf()
                xml = xml & AddSpace(5) & "</CdtrSchmeId>" & AddCrLf()

            End If

            ' The block's XML, and the header for the first block, is handed to WriteXml without
            ' the closing flag, which leaves the block open for records. Only after this succeeds
            ' does the counter advance to make the block current.
            If Me.WriteXml(xml, False) Then
                If _PmtInfCount = 0 Then
                    _Data = New List(Of String)
                End If
                _PmtInfCount += 1
                _PmtInfClosed = False
                _FileInitOk = True
                Return True
            Else
                ' If the write fails, the per-block name, BIC and IBAN entries, plus the
                ' debit-only creditor id and sequence type, are removed at this index.
                ' _PmtInfCount is not advanced.
                _DebKredName.RemoveAt(_PmtInfCount)
                _DebKredBIC.RemoveAt(_PmtInfCount)
                _DebKredIBAN.RemoveAt(_PmtInfCount)
                If PaymentKind <> "G" Then
                    CreditorIds.RemoveAt(_PmtInfCount)
                    _PmtSeqType.RemoveAt(_PmtInfCount)
                End If
                _FileInitOk = False
                _ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
                Return False
            End If

        End Function

        ''' <summary>
        ''' Forwards with an empty mandate id and Date.MinValue as the mandate date, to the
        ''' eight-argument overload.
        ''' </summary>
        Public Function FileAddRec(PmtId As String, PmtAmt As Double, Name As String, IBAN As String, BIC As String, RmtInf As String) As Boolean
            Return FileAddRec(PmtId, PmtAmt, Name, IBAN, BIC, RmtInf, "", Date.MinValue)
        End Function

        Public Function FileAddRec(PmtId As String, PmtAmt As Double, Name As String, IBAN As String, BIC As String, RmtInf As String, MndtId As String) As Boolean
            ' Forwards with Date.MinValue as the mandate date and -1 as the last argument, to the
            ' nine-argument overload.
            Return FileAddRec(PmtId, PmtAmt, Name, IBAN, BIC, RmtInf, MndtId, Date.MinValue, -1)
        End Function

        Public Function FileAddRec(PmtId As String, PmtAmt As Double, Name As String, IBAN As String, BIC As String, RmtInf As String, MndtId As String, MndtDt As Date) As Boolean
            ' Forwards the given mandate id and date, adding -1 as the last argument of the
            ' nine-argument overload.
            Return FileAddRec(PmtId, PmtAmt, Name, IBAN, BIC, RmtInf, MndtId, MndtDt, -1)
        End Function

    End Class


End Class
