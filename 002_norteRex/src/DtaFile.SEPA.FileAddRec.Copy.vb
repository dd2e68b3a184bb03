' Builds SEPA transactions one at a time as indented pain XML text and then finalizes the
' document, for credit transfers (_transferKind "G") or direct debits (any other kind). FileAddRec
' reads and clears per-transaction option fields, validates its arguments, assembles a CdtTrfTxInf
' or DrctDbtTxInf fragment and hands it to WriteXml. When that write succeeds, it updates running
' counts and sums and appends a pipe-separated display row to _Data. FileEnd must run after the
' last FileAddRec: it fills the count and control-sum placeholders, closes the document and
' resolves the PmtInf1 marker, either in the target file or in the in-memory _XMLData buffer.
' XMLDoc returns a parsed document only after initialization and FileEnd have both succeeded, and
' only for in-memory output. Checks that fail set _ErrCode and return False.
Imports System.Text
Imports System.Xml

Partial Public Class DtaFile
	Implements IDisposable

	Partial Public Class SEPA


		''' <summary>
		''' Returns True only when the fragment was written; otherwise _ErrCode names the first
		''' check that failed. The amount must be positive, and the remittance text and party name
		''' must be non-empty after MakeASCII. Direct debits also need a non-empty mandate id and a
		''' sequence type other than NONE.
		''' </summary>
		Public Function FileAddRec(ByVal PmtId As String, ByVal PmtAmt As Double, ByVal Name As String, ByVal IBAN As String, ByVal BIC As String, ByVal RmtInf As String, ByVal MndtId As String, ByVal MndtDt As Date, ByVal SeqType As SEPASeqType) As Boolean
			'Lese Daten 
			Dim OrigMndtId As String = _OrigMndtId
			Dim OrigDbtrIBAN As String = _OrigDbtrIBAN
			Dim OrigDbtrBIC As String = _OrigDbtrBIC.ToUpper()

			Dim UltmtDbtr As String = XmlEscapeText(_UltmtDbtr)
			Dim UltmtCdtr As String = XmlEscapeText(_UltmtCdtr)
			Dim InstrId As String = XmlEscapeText(_InstrId)

			Dim PostalAdrCountry As String = XmlEscapeText(_PostalAdrCountry)
			Dim PostalAdrLine1 As String = XmlEscapeText(_PostalAdrLine1)
			Dim PostalAdrLine2 As String = XmlEscapeText(_PostalAdrLine2)
			Dim PostalAdrPostCode As String = XmlEscapeText(_PostalAdrPostCode)
			Dim PostalAdrStreet As String = XmlEscapeText(CStr(_PostalAdrStreet))
			Dim PostalAdrTown As String = XmlEscapeText(_PostalAdrTown)

			'Setze Daten zurück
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

			' This check comes after the reset, so a call made before successful initialization
			' still consumes the one-shot fields.
			If Not _FileInitOk Then
				_ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit
				Return False
			End If

			PmtId = MakeASCII(PmtId, False, 35, False)
			' An empty end-to-end id is replaced by the literal NOTPROVIDED, so the EndToEndId
			' element is never empty.
			If PmtId.Length < 1 Then PmtId = "NOTPROVIDED"

			If PmtAmt <= 0 Then
				_ErrCode = renvefenDTAErrCode.ErrorSEPANoValue
				Return False
			End If

			BIC = BIC.ToUpper

			' With SkipIncorrectData False, the IBAN is only stripped of spaces and upper-cased.
			' With True, it goes through SetIBAN, and an empty result counts as a bad IBAN. A BIC
			' must then have 8 or 11 characters whenever one is given or the format is RB6.
			If _SkipIncorrectData = False Then
				IBAN = IBAN.Replace(" ", "").ToUpper
			Else
				IBAN = SetIBAN(IBAN)
				If IBAN.Length = 0 Then
					_ErrCode = renvefenDTAErrCode.ErrorSEPABadIBAN
					Return False
				End If
				If BIC.Length > 0 Or _SEPAFormat = SEPAFormat.RB6 Then
					If Not (BIC.Length = 8 Or BIC.Length = 11) Then
						_ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
						Return False
					End If
				End If
			End If

			RmtInf = MakeASCII(RmtInf, True, 140, True)
			If RmtInf.Length < 1 Then
				_ErrCode = renvefenDTAErrCode.ErrorSEPANoRmtInf
				Return False
			End If

			' In demo mode the name and remittance text are overwritten after validation, so these
			' replacement values reach both the XML and the display row.
			If IsDemoVersion Then
				Name = "H. Mustermann"
				RmtInf = "renvefen.Dta - unregistrierte Demoversion"
			End If

			Dim strXML As String = ""
			Dim strData As String = ""

			Select Case _transferKind
				Case "G"
					'Überweisung
					Dim CdtrNm As String = MakeASCII(Name, True, 70, True)
					If CdtrNm.Length < 1 Then
						_ErrCode = renvefenDTAErrCode.ErrorSEPANoCdtrNm
						Return False
					End If

					strXML = Me.AddSpace(5) & "<CdtTrfTxInf>" & Me.AddCrLf()	' -------------------------------------------------------
					strXML &= Me.AddSpace(7) & "<PmtId>" & Me.AddCrLf()
					If InstrId.Length > 0 Then
						strXML &= Me.AddSpace(9) & "<InstrId>" & InstrId & "</InstrId>" & Me.AddCrLf()
					End If
					strXML &= Me.AddSpace(9) & "<EndToEndId>" & PmtId & "</EndToEndId>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</PmtId>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "<Amt>" & Me.AddCrLf()
					' The amount gets fixed two decimals and a forced dot. Under a German culture
					' 1234.5 formats as "1234,50", and the Replace turns it into "1234.50".
					strXML &= Me.AddSpace(9) & "<InstdAmt Ccy=""EUR"">" & PmtAmt.ToString("0.00").Replace(",", ".") & "</InstdAmt>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</Amt>" & Me.AddCrLf()
					' The creditor agent block is omitted when no BIC is given, except for RB6,
					' where it is always written.
					If BIC.Length > 0 Or _SEPAFormat = SEPAFormat.RB6 Then
						strXML &= Me.AddSpace(7) & "<CdtrAgt>" & Me.AddCrLf()
						strXML &= Me.AddSpace(9) & "<FinInstnId>" & Me.AddCrLf()
						' Formats above v30 use BICFI. At v30 and below the tag depends on the
						' pain version string: a suffix of .08 or .09 also selects BICFI, and any
						' other suffix selects BIC.
						If _SEPAFormat > SEPAFormat.v30 Then
							strXML &= Me.AddSpace(11) & "<BICFI>" & BIC & "</BICFI>" & Me.AddCrLf()
						Else
							If Right(_painVersion1, 3) <> ".08" And Right(_painVersion1, 3) <> ".09" Then
								strXML &= Me.AddSpace(11) & "<BIC>" & BIC & "</BIC>" & Me.AddCrLf()
							Else
								strXML &= Me.AddSpace(11) & "<BICFI>" & BIC & "</BICFI>" & Me.AddCrLf()
							End If
						End If
						strXML &= Me.AddSpace(9) & "</FinInstnId>" & Me.AddCrLf()
						strXML &= Me.AddSpace(7) & "</CdtrAgt>" & Me.AddCrLf()
					End If
					strXML &= Me.AddSpace(7) & "<Cdtr>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<Nm>" & CdtrNm & "</Nm>" & Me.AddCrLf()
					' Formats above v30 write a structured address, and only when both country and
					' town are present. Older formats write the country plus up to two free
					' address lines whenever any of those three values is set.
					If _SEPAFormat > SEPAFormat.v30 Then
						If PostalAdrCountry.Length > 0 AndAlso PostalAdrTown.Length > 0 Then
							strXML &= Me.AddSpace(9) & "<PstlAdr>" & Me.AddCrLf()
							If PostalAdrStreet.Length > 0 Then strXML &= Me.AddSpace(11) & "<StrtNm>" & PostalAdrStreet & "</StrtNm>" & Me.AddCrLf()
							If PostalAdrPostCode.Length > 0 Then strXML &= Me.AddSpace(11) & "<PstCd>" & PostalAdrPostCode & "</PstCd>" & Me.AddCrLf()
							If PostalAdrTown.Length > 0 Then strXML &= Me.AddSpace(11) & "<TwnNm>" & PostalAdrTown & "</TwnNm>" & Me.AddCrLf()
							If PostalAdrCountry.Length > 0 Then strXML &= Me.AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & Me.AddCrLf()
							strXML &= Me.AddSpace(9) & "</PstlAdr>" & Me.AddCrLf()
						End If
					Else
						If PostalAdrCountry.Length > 0 Or PostalAdrLine1.Length > 0 Or PostalAdrLine2.Length > 0 Then
							strXML &= Me.AddSpace(9) & "<PstlAdr>" & Me.AddCrLf()
							If PostalAdrCountry.Length > 0 Then strXML &= Me.AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & Me.AddCrLf()
							If PostalAdrLine1.Length > 0 Then strXML &= Me.AddSpace(11) & "<AdrLine>" & PostalAdrLine1 & "</AdrLine>" & Me.AddCrLf()
							If PostalAdrLine2.Length > 0 Then strXML &= Me.AddSpace(11) & "<AdrLine>" & PostalAdrLine2 & "</AdrLine>" & Me.AddCrLf()
							strXML &= Me.AddSpace(9) & "</PstlAdr>" & Me.AddCrLf()
						End If
					End If
					strXML &= Me.AddSpace(7) & "</Cdtr>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "<CdtrAcct>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<Id>" & Me.AddCrLf()
					strXML &= Me.AddSpace(11) & "<IBAN>" & IBAN & "</IBAN>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "</Id>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</CdtrAcct>" & Me.AddCrLf()
					If UltmtCdtr.Length > 0 Then
						strXML &= Me.AddSpace(7) & "<UltmtCdtr><Nm>" & UltmtCdtr & "</Nm></UltmtCdtr>" & Me.AddCrLf()
					End If
					If _PurposeCode.Length > 0 Then
						strXML &= Me.AddSpace(7) & "<Purp><Cd>" & _PurposeCode & "</Cd></Purp>" & Me.AddCrLf()
					End If
					strXML &= Me.AddSpace(7) & "<RmtInf>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<Ustrd>" & RmtInf & "</Ustrd>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</RmtInf>" & Me.AddCrLf()
					strXML &= Me.AddSpace(5) & "</CdtTrfTxInf>" & Me.AddCrLf()	' -------------------------------------------------------

					' The display row fields are, in order: payment block number, end-to-end id,
					' formatted amount, name, BIC, IBAN and remittance text. Each field ends with
					' a pipe, including the last one.
					strData = _PmtInfCount & "|"
					strData &= PmtId & "|"
					' This is the display row. Grouping and decimal marks follow the current
					' culture, e.g. 1234.5 gives "1.234,50 &euro;" under a German culture, so
					' it must not be reused as XML.
					strData &= PmtAmt.ToString("###,##0.00") & " &euro;|"
					strData &= CdtrNm & "|"	'Name
					strData &= BIC & "|"	'BIC
					strData &= IBAN & "|"	'IBAN
					strData &= RmtInf & "|"	'Buchungstext

				Case Else
					'Lastschrift
					Dim DbtrNm As String = MakeASCII(Name, True, 70, True)
					' The mandate date defaults to today. It is replaced below only when the
					' caller passes a date after 1999, so an unset Date (year 1) falls back to
					' today.
					Dim MndtDtStr As String = Date.Now.ToString("yyyy-MM-dd")

					' _SeqType holds the block's sequence type. When it is "NONE", the type is
					' taken per transaction from the SeqType argument via GetSeqType, and a result
					' that is still "NONE" is rejected.
					Dim SeqTypeInf As String = _SeqType
					Dim AmdmntInf As Boolean = False
					Dim AmdmntInfText As String = ""

					If DbtrNm.Length < 1 Then
						_ErrCode = renvefenDTAErrCode.ErrorSEPANoDbtrNm
						Return False
					End If
					' From v30 on, the mandate id goes through MakeASCII with the second flag
					' True, and below v30 with False. In both cases an empty result is an error.
					If _SEPAFormat >= SEPAFormat.v30 Then
						MndtId = MakeASCII(MndtId, True, 35, False)
					Else
						MndtId = MakeASCII(MndtId, False, 35, False)
					End If
					If MndtId.Length < 1 Then
						_ErrCode = renvefenDTAErrCode.ErrorSEPANoMndtId
						Return False
					End If
					If MndtDt.Year > 1999 Then MndtDtStr = MndtDt.ToString("yyyy-MM-dd")

					If _SeqType = "NONE" And SeqType >= 0 Then
						SeqTypeInf = GetSeqType(SeqType, _SeqType)
					End If

					If SeqTypeInf = "NONE" Then
						_ErrCode = renvefenDTAErrCode.ErrorSEPAWrongSeqType
						Return False
					End If

					' An amendment entry is added only when an original mandate id is set and
					' differs from the current one; an identical value counts as no change.
					If Not String.IsNullOrEmpty(OrigMndtId) Then
						If OrigMndtId <> MndtId Then
							AmdmntInf = True
							AmdmntInfText &= "<OrgnlMndtId>" & XmlEscapeText(OrigMndtId) & "</OrgnlMndtId>"
						End If
					End If

					' The original creditor name and id are compared with the values stored for
					' the current payment block, at index _PmtInfCount - 1. Only the parts that
					' differ go into OrgnlCdtrSchmeId, with the id wrapped as a private SEPA
					' scheme id.
					If Not String.IsNullOrEmpty(_OrigCdtrName) Or Not String.IsNullOrEmpty(_OrigCdtrId) Then
						If (Not String.IsNullOrEmpty(_OrigCdtrName) AndAlso _OrigCdtrName <> _DebKredName(_PmtInfCount - 1)) Or (Not String.IsNullOrEmpty(_OrigCdtrId) AndAlso _OrigCdtrId <> _creditorIds(_PmtInfCount - 1)) Then
							AmdmntInf = True
							AmdmntInfText &= "<OrgnlCdtrSchmeId>"
							If Not String.IsNullOrEmpty(_OrigCdtrName) AndAlso _OrigCdtrName <> _DebKredName(_PmtInfCount - 1) Then AmdmntInfText &= "<Nm>" & XmlEscapeText(_OrigCdtrName) & "</Nm>"
							If Not String.IsNullOrEmpty(_OrigCdtrId) AndAlso _OrigCdtrId <> _creditorIds(_PmtInfCount - 1) Then AmdmntInfText &= "<Id><PrvtId><Othr><Id>" & XmlEscapeText(_OrigCdtrId) & "</Id><SchmeNm><Prtry>SEPA</Prtry></SchmeNm></Othr></PrvtId></Id>"
							AmdmntInfText &= "</OrgnlCdtrSchmeId>"
						End If
					End If

					' An original debtor BIC equal to the current BIC is blanked, so only a real
					' change of bank produces an amendment. The IBAN comparison in the Else branch
					' runs only when no BIC change is reported.
					If Not String.IsNullOrEmpty(OrigDbtrBIC) Then
						If OrigDbtrBIC = BIC Then
							OrigDbtrBIC = ""
						End If
					Else
						OrigDbtrBIC = ""
					End If

					If OrigDbtrBIC.Length > 0 AndAlso OrigDbtrBIC <> BIC Then
						' From v30 on, a bank change is reported as SMNDA under OrgnlDbtrAcct.
						' Before v30 it goes under OrgnlDbtrAgt, with a BIC length check when
						' SkipIncorrectData is True, and it is accepted only on a FRST sequence.
						If _SEPAFormat >= SEPAFormat.v30 Then
							AmdmntInf = True
							AmdmntInfText &= "<OrgnlDbtrAcct><Id><Othr><Id>SMNDA</Id></Othr></Id></OrgnlDbtrAcct>"
						Else
							If _SkipIncorrectData Then
								If Not (OrigDbtrBIC.Length = 8 Or OrigDbtrBIC.Length = 11) Then
									_ErrCode = renvefenDTAErrCode.ErrorSEPABadBIC
									Return False
								End If
							End If

							If SeqTypeInf <> "FRST" Then
								_ErrCode = renvefenDTAErrCode.ErrorSEPAWrongSeqType
								Return False
							End If

							AmdmntInf = True
							AmdmntInfText &= "<OrgnlDbtrAgt><FinInstnId><Othr><Id>SMNDA</Id></Othr></FinInstnId></OrgnlDbtrAgt>"
						End If

					Else
						If Not String.IsNullOrEmpty(OrigDbtrIBAN) Then
							If OrigDbtrIBAN = IBAN Then
								OrigDbtrIBAN = ""
							End If
						Else
							OrigDbtrIBAN = ""
						End If

						If OrigDbtrIBAN.Length > 0 Then
							' For exactly v30, a changed IBAN is reported as SMNDA. For other
							' formats the original IBAN itself is written, after passing through
							' SetIBAN when SkipIncorrectData is True.
							If _SEPAFormat = SEPAFormat.v30 Then
								AmdmntInf = True
								AmdmntInfText &= "<OrgnlDbtrAcct><Id><Othr><Id>SMNDA</Id></Othr></Id></OrgnlDbtrAcct>"
							Else
								If _SkipIncorrectData Then
									OrigDbtrIBAN = SetIBAN(OrigDbtrIBAN)
									If OrigDbtrIBAN.Length = 0 Then
										_ErrCode = renvefenDTAErrCode.ErrorSEPABadIBAN
										Return False
									End If
								End If
								AmdmntInf = True
								AmdmntInfText &= "<OrgnlDbtrAcct><Id><IBAN>" & XmlEscapeText(OrigDbtrIBAN) & "</IBAN></Id></OrgnlDbtrAcct>"
							End If
						End If
					End If
					strXML = Me.AddSpace(5) & "<DrctDbtTxInf>" & Me.AddCrLf()	' -------------------------------------------------------

					strXML &= Me.AddSpace(7) & "<PmtId>" & Me.AddCrLf()
					If InstrId.Length > 0 Then
						strXML &= Me.AddSpace(9) & "<InstrId>" & InstrId & "</InstrId>" & Me.AddCrLf()
					End If
					strXML &= Me.AddSpace(9) & "<EndToEndId>" & PmtId & "</EndToEndId>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</PmtId>" & Me.AddCrLf()

					' Per-transaction payment type info is written only from v30 on and only when
					' the block has no fixed sequence type, so SeqTp carries the type resolved
					' above.
					If _SEPAFormat >= SEPAFormat.v30 AndAlso _SeqType = "NONE" Then
						strXML &= Me.AddSpace(7) & "<PmtTpInf><SvcLvl><Cd>SEPA</Cd></SvcLvl><LclInstrm><Cd>" & _localInstrumentCode & "</Cd></LclInstrm><SeqTp>" & SeqTypeInf & "</SeqTp></PmtTpInf>" & Me.AddCrLf()
					End If

					strXML &= Me.AddSpace(7) & "<InstdAmt Ccy=""EUR"">" & PmtAmt.ToString("0.00").Replace(",", ".") & "</InstdAmt>" & Me.AddCrLf()

					strXML &= Me.AddSpace(7) & "<DrctDbtTx>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<MndtRltdInf>" & Me.AddCrLf()
					strXML &= Me.AddSpace(11) & "<MndtId>" & MndtId & "</MndtId>" & Me.AddCrLf()
					strXML &= Me.AddSpace(11) & "<DtOfSgntr>" & MndtDtStr & "</DtOfSgntr>" & Me.AddCrLf()
					' AmdmntInd is always written. The details element follows it only when at
					' least one of the checks above collected amendment text.
					If AmdmntInf Then
						strXML &= Me.AddSpace(11) & "<AmdmntInd>" & "true" & "</AmdmntInd>" & Me.AddCrLf()
						strXML &= Me.AddSpace(11) & "<AmdmntInfDtls>" & AmdmntInfText & "</AmdmntInfDtls>" & Me.AddCrLf()
					Else
						strXML &= Me.AddSpace(11) & "<AmdmntInd>" & "false" & "</AmdmntInd>" & Me.AddCrLf()
					End If
					strXML &= Me.AddSpace(9) & "</MndtRltdInf>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</DrctDbtTx>" & Me.AddCrLf()

					If UltmtCdtr.Length > 0 Then
						strXML &= Me.AddSpace(7) & "<UltmtCdtr><Nm>" & UltmtCdtr & "</Nm></UltmtCdtr>" & Me.AddCrLf()
					End If

					strXML &= Me.AddSpace(7) & "<DbtrAgt>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<FinInstnId>" & Me.AddCrLf()

					' Without a BIC, and outside RB6, the debtor agent is given as
					' Othr/NOTPROVIDED instead of a BIC tag.
					If BIC.Length = 0 And Not _SEPAFormat = SEPAFormat.RB6 Then
						strXML &= Me.AddSpace(11) & "<Othr><Id>NOTPROVIDED</Id></Othr>" & Me.AddCrLf()
					Else
						If _SEPAFormat > SEPAFormat.v30 Then
							strXML &= Me.AddSpace(11) & "<BICFI>" & BIC & "</BICFI>" & Me.AddCrLf()
						Else
							strXML &= Me.AddSpace(11) & "<BIC>" & BIC & "</BIC>" & Me.AddCrLf()
						End If
					End If
					strXML &= Me.AddSpace(9) & "</FinInstnId>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</DbtrAgt>" & Me.AddCrLf()

					strXML &= Me.AddSpace(7) & "<Dbtr>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<Nm>" & DbtrNm & "</Nm>" & Me.AddCrLf()

					If _SEPAFormat > SEPAFormat.v30 Then
						If PostalAdrCountry.Length > 0 AndAlso PostalAdrTown.Length > 0 Then
							strXML &= Me.AddSpace(9) & "<PstlAdr>" & Me.AddCrLf()
							If PostalAdrStreet.Length > 0 Then strXML &= Me.AddSpace(11) & "<StrtNm>" & PostalAdrStreet & "</StrtNm>" & Me.AddCrLf()
							If PostalAdrPostCode.Length > 0 Then strXML &= Me.AddSpace(11) & "<PstCd>" & PostalAdrPostCode & "</PstCd>" & Me.AddCrLf()
							If PostalAdrTown.Length > 0 Then strXML &= Me.AddSpace(11) & "<TwnNm>" & PostalAdrTown & "</TwnNm>" & Me.AddCrLf()
							If PostalAdrCountry.Length > 0 Then strXML &= Me.AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & Me.AddCrLf()
							strXML &= Me.AddSpace(9) & "</PstlAdr>" & Me.AddCrLf()
						End If
					Else
						If PostalAdrCountry.Length > 0 Or PostalAdrLine1.Length > 0 Or PostalAdrLine2.Length > 0 Then
							strXML &= Me.AddSpace(9) & "<PstlAdr>" & Me.AddCrLf()
							If PostalAdrCountry.Length > 0 Then strXML &= Me.AddSpace(11) & "<Ctry>" & PostalAdrCountry & "</Ctry>" & Me.AddCrLf()
							If PostalAdrLine1.Length > 0 Then strXML &= Me.AddSpace(11) & "<AdrLine>" & PostalAdrLine1 & "</AdrLine>" & Me.AddCrLf()
							If PostalAdrLine2.Length > 0 Then strXML &= Me.AddSpace(11) & "<AdrLine>" & PostalAdrLine2 & "</AdrLine>" & Me.AddCrLf()
							strXML &= Me.AddSpace(9) & "</PstlAdr>" & Me.AddCrLf()
						End If
					End If

					strXML &= Me.AddSpace(7) & "</Dbtr>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "<DbtrAcct>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<Id>" & Me.AddCrLf()
					strXML &= Me.AddSpace(11) & "<IBAN>" & IBAN & "</IBAN>" & Me.AddCrLf()	 ' -------------------------------------------------------
					strXML &= Me.AddSpace(9) & "</Id>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</DbtrAcct>" & Me.AddCrLf()

					If UltmtDbtr.Length > 0 Then
						strXML &= Me.AddSpace(7) & "<UltmtDbtr><Nm>" & UltmtDbtr & "</Nm></UltmtDbtr>" & Me.AddCrLf()
					End If

					If _PurposeCode.Length > 0 Then
						strXML &= Me.AddSpace(7) & "<Purp><Cd>" & _PurposeCode & "</Cd></Purp>" & Me.AddCrLf()
					End If

					strXML &= Me.AddSpace(7) & "<RmtInf>" & Me.AddCrLf()
					strXML &= Me.AddSpace(9) & "<Ustrd>" & RmtInf & "</Ustrd>" & Me.AddCrLf()
					strXML &= Me.AddSpace(7) & "</RmtInf>" & Me.AddCrLf()
					strXML &= Me.AddSpace(5) & "</DrctDbtTxInf>" & Me.AddCrLf()	' -------------------------------------------------------

					strData = _PmtInfCount & "|"
					strData &= PmtId & "|"
					strData &= PmtAmt.ToString("###,##0.00") & " &euro;|"
					strData &= DbtrNm & "|"	'Name
					strData &= BIC & "|"	'BIC
					strData &= IBAN & "|"	'IBAN
					strData &= RmtInf & "|"	'Buchungstext
					strData &= MndtId & "|"
					' The yyyy-MM-dd mandate date is reordered into dd.MM.yyyy by position:
					' characters 8-9 are the day, 5-6 the month and 0-3 the year.
					strData &= MndtDtStr.Substring(8, 2) & "." & MndtDtStr.Substring(5, 2) & "." & MndtDtStr.Substring(0, 4) & "|"
					strData &= SeqTypeInf & "|"
			End Select

			' Totals and the display row change only after WriteXml succeeds, so a failed write
			' leaves counts, sums and _Data untouched. The Last counters cover the current payment
			' block and feed the NbOfTxs1 and CtrlSum1 placeholders in FileEnd.
			If WriteXml(strXML, False) Then
				_SumDaten += 1
				_SumBetrag += PmtAmt

				_SumDatenLast += 1
				_SumBetragLast += PmtAmt

				_Data.Add(strData)
				_ErrCode = renvefenDTAErrCode.ErrorNone
				Return True
			Else
				_ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
				Return False
			End If
		End Function

		Private Shared Function XmlEscapeText(ByVal value As String) As String
			' SecurityElement.Escape replaces &, <, >, " and ' with entity references, so free
			' text cannot break the element structure.
			Return System.Security.SecurityElement.Escape(value)
		End Function


		''' <summary>
		''' Schreibt das Dateiende, wichtig: Lesen aus der XML erst nach dem Ende
		''' </summary>
		Public Function FileEnd() As Boolean
			If Not _FileInitOk Then
				_ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit
				Return False
			End If

			'Zwischensumme schreiben
			If _PmtInfCount > 1 Then
				' The last block's subtotals are added to the per-block lists only when more than
				' one payment block exists.
				_PmtSumDaten.Add(_SumDatenLast)
				_PmtSumBetrag.Add(_SumBetragLast)
			End If

			Try
				Dim tmpXMLRead As String = ""
				' With a target file, WriteXml is called once more with True and must succeed. The
				' whole file is then read back with the same encoding, patched as a string and
				' rewritten. Without a file, the same edits are made in place on the _XMLData
				' StringBuilder.
				If Not String.IsNullOrEmpty(_Filename) Then
					If Not WriteXml("", True) Then Return False
					tmpXMLRead = IO.File.ReadAllText(_Filename, _Encoding)
					' The empty NbOfTxs and CtrlSum elements receive the grand totals. The
					' NbOfTxs1 and CtrlSum1 placeholders receive the last block's totals and are
					' renamed to the standard tags in the same step, with sums using the same
					' dot-decimal format as the amounts.
					tmpXMLRead = tmpXMLRead.Replace("<NbOfTxs></NbOfTxs>", "<NbOfTxs>" & _SumDaten & "</NbOfTxs>")
					tmpXMLRead = tmpXMLRead.Replace("<CtrlSum></CtrlSum>", "<CtrlSum>" & _SumBetrag.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
					tmpXMLRead = tmpXMLRead.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
					tmpXMLRead = tmpXMLRead.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")

					Select Case _transferKind
						Case "G"
							'Überweisung
							tmpXMLRead &= Me.AddSpace(3) & "</PmtInf1>" & Me.AddCrLf()
							tmpXMLRead &= Me.AddSpace(1) & "</CstmrCdtTrfInitn>" & Me.AddCrLf()
							tmpXMLRead &= "</Document>" & Me.AddCrLf()
						Case Else
							tmpXMLRead &= Me.AddSpace(3) & "</PmtInf1>" & Me.AddCrLf()
							tmpXMLRead &= Me.AddSpace(1) & "</CstmrDrctDbtInitn>" & Me.AddCrLf()
							tmpXMLRead &= "</Document>" & Me.AddCrLf()
					End Select

					' A last block without transactions is cut out, from its indented opening
					' PmtInf1 tag through "</PmtInf1>" (10 characters) and the line break after
					' it. Otherwise the marker tags are renamed to plain PmtInf.
					If _SumDatenLast = 0 Then
						Dim StartNoData As Integer = tmpXMLRead.IndexOf(Me.AddSpace(3) & "<PmtInf1>")
						Dim EndNoData As Integer = tmpXMLRead.IndexOf("</PmtInf1>")
						If StartNoData >= 0 And EndNoData >= 0 Then
							tmpXMLRead = tmpXMLRead.Substring(0, StartNoData) & tmpXMLRead.Substring(EndNoData + 10 + Me.AddCrLf().Length)
						End If
					Else
						tmpXMLRead = tmpXMLRead.Replace("<PmtInf1>", "<PmtInf>")
						tmpXMLRead = tmpXMLRead.Replace("</PmtInf1>", "</PmtInf>")
					End If

					IO.File.WriteAllText(_Filename, tmpXMLRead, _Encoding)
				Else
					_XMLData.Replace("<NbOfTxs></NbOfTxs>", "<NbOfTxs>" & _SumDaten & "</NbOfTxs>")
					_XMLData.Replace("<CtrlSum></CtrlSum>", "<CtrlSum>" & _SumBetrag.ToString("0.00").Replace(",", ".") & "</CtrlSum>")
					_XMLData.Replace("<NbOfTxs1></NbOfTxs1>", "<NbOfTxs>" & _SumDatenLast & "</NbOfTxs>")
					_XMLData.Replace("<CtrlSum1></CtrlSum1>", "<CtrlSum>" & _SumBetragLast.ToString("0.00").Replace(",", ".") & "</CtrlSum>")

					Select Case _transferKind
						Case "G"
							'Überweisung
							_XMLData.Append(Me.AddSpace(3) & "</PmtInf1>" & Me.AddCrLf())
							_XMLData.Append(Me.AddSpace(1) & "</CstmrCdtTrfInitn>" & Me.AddCrLf())
							_XMLData.Append("</Document>" & Me.AddCrLf())
						Case Else
							_XMLData.Append(Me.AddSpace(3) & "</PmtInf1>" & Me.AddCrLf())
							_XMLData.Append(Me.AddSpace(1) & "</CstmrDrctDbtInitn>" & Me.AddCrLf())
							_XMLData.Append("</Document>" & Me.AddCrLf())
					End Select

					If _SumDatenLast = 0 Then
						Dim StartNoData As Integer = _XMLData.ToString.IndexOf(Me.AddSpace(3) & "<PmtInf1>")
						Dim EndNoData As Integer = _XMLData.ToString.IndexOf("</PmtInf1>")
						If StartNoData >= 0 And EndNoData >= 0 Then
							' The removed length runs from the start of the opening tag to the end
							' of the closing tag's line break: EndNoData - StartNoData + 10 + the
							' CrLf length.
							_XMLData.Remove(StartNoData, EndNoData - StartNoData + 10 + Me.AddCrLf().Length)
						End If
					Else
						_XMLData.Replace("<PmtInf1>", "<PmtInf>")
						_XMLData.Replace("</PmtInf1>", "</PmtInf>")
					End If

				End If

				' _FileEndOk is set only when no exception occurred, and XMLDoc refuses to return
				' a document before that.
				_FileEndOk = True
				Return True

			Catch ex As Exception
				' Any exception while reading, patching or writing is reported as
				' ErrorSEPAWriteData, and _FileEndOk stays unset.
				_ErrCode = renvefenDTAErrCode.ErrorSEPAWriteData
				Return False
			End Try

		End Function

		''' <summary>
		''' True turns on the SetIBAN and BIC length checks in FileAddRec; False only removes spaces
		''' and upper-cases the IBAN.
		''' </summary>
		Public Property SkipIncorrectData As Boolean
			Get
				Return _SkipIncorrectData
			End Get
			Set(value As Boolean)
				_SkipIncorrectData = value
			End Set
		End Property

		''' <summary>
		''' Enthält die IBAN Only Mode Kennzeichnung
		''' </summary>
		Private Property IBANOnly As Boolean
			Get
				Return _IBANOnly
			End Get
			Set(value As Boolean)
				_IBANOnly = value
			End Set
		End Property


		''' <summary>
		''' Enthält die Message-Id
		''' </summary>
		Public Property MsgId As String
			Get
				Return _MsgId
			End Get
			Set(value As String)
				' The message id can only be set before the first payment block exists; later
				' assignments are ignored without an error code.
				If _PmtInfCount <> 0 Then Exit Property
				_MsgId = MakeASCII(value, False, 35, False)
			End Set
		End Property

		Public ReadOnly Property XMLDoc As XmlDocument
			Get
				If Not _FileInitOk Then
					_ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit
					Return Nothing
				End If

				If Not _FileEndOk Then
					_ErrCode = renvefenDTAErrCode.ErrorSEPANoFileEnd
					Return Nothing
				End If

				' A document is built only for in-memory output. When a file name was given, or
				' nothing was buffered, the property returns Nothing without setting an error
				' code.
				If String.IsNullOrEmpty(_Filename) AndAlso _XMLData.Length > 0 Then
					Dim objResultXml As New System.Xml.XmlDocument
					objResultXml.LoadXml(_XMLData.ToString())
					Return objResultXml
				Else
					Return Nothing
				End If

			End Get
		End Property

		''' <summary>
		''' Summe Datensätze
		''' </summary>
		Public ReadOnly Property SumDaten As Integer
			Get
				' Counts only transactions whose fragment WriteXml accepted, across all payment
				' blocks.
				Return _SumDaten
			End Get
		End Property

		''' <summary>
		''' Summe Werte
		''' </summary>
		Public ReadOnly Property SumValue As Double
			Get
				Return _SumBetrag
			End Get
		End Property


		Public Function ExportHTML(ByVal Filename As String) As Boolean
			' Delegates to the two-argument overload with False.
			Return Me.ExportHTML(Filename, False)
		End Function
	End Class
End Class
