' Renders the SEPA batch held by the enclosing class into an HTML report, and declares the enums
' for format versions, direct-debit codes, sequence types, credit card kinds and error codes.
' ExportHTML fills the placeholders of a resource template with header values. It then walks the
' pipe-delimited transaction records and emits a header block each time the group number in the
' first field changes. The transactions follow either as one table per group or as one small table
' per record. The export needs the file to have been initialised and ended first, and failures are
' reported only through _ErrCode and a False result.
Imports System.Text

Partial Public Class DtaFile
    Implements IDisposable

    Partial Public Class SEPA
#Region "Felder"
        ' Enthält "L" oder "G"

        ' Name des Auftraggebers

        ' Referenz der Nachricht

        ' Enthält den Typ des Einzuges
        ' CORE oder B2B

        ' Eigene Identifikation Privat

        ' Eigene Identifikation Organisation

        ' Referenz des Sammelauftrages

        ' Datum, an dem Geld transferiert werden soll

        ' Enthält die Id des Gläubigers ( Lastschrift )

        ' Name des Kontoinhabers

        ' BIC des Kontos

        ' Enthält die Kontonummer

        ' Enthält die Art der Lastschriftenfolge

        ' Enthält die Anzahl der Sammelüberweisungen

        ' Enthält die Anzahl der Gesamtdaten

        ' Enthält den Gesamtsumme aller Datensätze
#End Region

#Region "SEPA Format"
        '0 = Keine Conversion durchführen, bzw. die Conversion wählen, die beim Setzen des Attributes StandardCountry = 'DE' verwendet wird
        ' oder das in der LizenzDatei geregelt ist
        Public Enum SEPAFormat As Integer

            ''' <summary>
            ''' Values are ordered so ExportHTML can compare them with &lt; and &gt;= v30:
            ''' UseDefault (0), v25 and v27 take the older layout, while v30, v37 and RB6 (99) all
            ''' take the newer layout with the sequence type shown per transaction.
            ''' </summary>
            UseDefault = 0
            v25 = 1
            v27 = 2
            v30 = 3
            v37 = 4
            RB6 = 99
        End Enum
        ''' <summary>
        ''' Names match the strings ExportHTML compares _localInstrumentCode against to print the
        ''' kind of direct debit.
        ''' </summary>
        Enum SEPACode
            CORE
            B2B
            COR1
        End Enum
        Enum SEPAInstrPrty
            NORM
            HIGH
        End Enum

#End Region

#Region "Enumeration"
        ''' <summary>
        ''' The first four match the strings ExportHTML turns into sequence descriptions; NONE has
        ''' no case there, so no sequence line is printed for it.
        ''' </summary>
        Enum SEPASeqType
            FRST
            RCUR
            OOFF
            FNAL
            NONE
        End Enum
#End Region

#Region "Functions"

#End Region

#Region "HTML-Export"
        ''' <summary>
        ''' Exportiert die Gesamten Sepadaten in eine HTML Datei
        ''' </summary>
        Public Function ExportHTML(Filename As String, SkipTransaktionen As Boolean) As Boolean
            ' Both checks must pass before anything is built; each sets its own error code and
            ' returns before the target file is touched.
            If Not _FileInitOk Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit : Return False
            End If
            If Not _FileEndOk Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileEnd : Return False
            End If

            ' String.Replace swaps every occurrence, so a placeholder used several times in the
            ' template is filled everywhere.
            Dim template As String = My.Resources.sepa

            ' Any kind other than "L" is labelled as transfers.
            template = template.Replace("$(AUFTRAGSFORM)", IIf(_transferKind = "L", "Lastschriften", "&Uuml;berweisungen"))

            ' An organisation id takes precedence over a private id; with neither, only the name
            ' is shown.
            If _InitgPtyOrgId.Length > 0 Then
                template = template.Replace("$(NAME)", _InitgPtyName & " (Id: " & _InitgPtyOrgId & ")")
            Else
                If _InitgPtyPrvtId.Length > 0 Then
                    template = template.Replace("$(NAME)", _InitgPtyName & " (Id: " & _InitgPtyPrvtId & ")")
                Else
                    template = template.Replace("$(NAME)", _InitgPtyName)
                End If
            End If
            ' This is the current local date at export time, not a stored creation date.
            template = template.Replace("$(CREATION_DATE)", Date.Now.ToString("dd.MM.yyyy"))
            template = template.Replace("$(DS_GESAMT)", _SumDaten)
            ' Formatted with the current culture, e.g. 1234.5 becomes "1.234,50 &euro;" under
            ' German settings.
            template = template.Replace("$(DS_SUMME)", _SumBetrag.ToString("###,##0.00") & " &euro;")
            template = template.Replace("$(MSGID)", _MsgId)

            Dim data As New StringBuilder
            Dim pageBreak As String = ""
            ' lngNum counts record slots on the current page and starts at 2 because the header
            ' block fills part of the first page; maxNum is the slot limit, raised to 8 for
            ' transfers.
            Dim lngNum As Integer = 2
            Dim maxNum As Integer = 6
            ' bFirst holds the previous record's group number, and 0 means none yet, so the first
            ' record always opens a group; bFirst2 marks the first record after a group header so
            ' it gets no spacer.
            Dim bFirst As Integer = 0
            Dim bFirst2 As Boolean = True
            Dim sKrDb As String = "Kreditor"
            ' Any value other than "G" takes the direct-debit path, including the line for the
            ' kind of debit.
            If _transferKind = "G" Then
                maxNum = 8 : sKrDb = "Debitor"
            Else
                data.Append("<div class='left' style='float:left;'>Art der Lastschrift</div>")
                Select Case _localInstrumentCode
                    Case "CORE" : data.Append("CORE - Basislastschrift<br />")
                    Case "B2B" : data.Append("B2B - Firmenlastschrift<br />")
                    Case "COR1" : data.Append("COR1 - Basislastschrift mit D-1-Vereinbarung<br />")
                End Select
            End If
            ' A header is emitted whenever the group number changes, so records of one group must
            ' be contiguous in _Data to get a single header.
            For lngPos As Integer = 0 To _Data.Count - 1
                ' Val reads the leading number of the first field, e.g. "2|..." gives 2.
                If Val(_Data(lngPos).Split("|")(0)) <> bFirst Then
                    bFirst = Val(_Data(lngPos).Split("|")(0))
                    ' Groups after the first start on a new page and reset the slot count; in
                    ' table mode the previous group's table is closed first.
                    If bFirst > 1 Then
                        If Not SkipTransaktionen AndAlso _HTMLExportFormat = 1 Then data.AppendLine("</table>")
                        data.AppendLine("<div style='page-break-after:always;'>&nbsp;</div>")
                        lngNum = 1
                    End If
                    data.AppendLine("<div class='caption'>" & sKrDb & " Informationen</div>")
                    ' Group numbers are 1-based, so group n reads index n - 1 of each per-group
                    ' array.
                    data.AppendLine("<div class='left' style='float:left;'>" & sKrDb & "</div>" & _DebKredName(bFirst - 1) & "<br />")
                    data.AppendLine("<div class='left' style='float:left;'>" & sKrDb & " BIC</div>" & _DebKredBIC(bFirst - 1) & "<br />")
                    data.AppendLine("<div class='left' style='float:left;'>" & sKrDb & " IBAN</div>" & _DebKredIBAN(bFirst - 1) & "<br />")
                    If _transferKind = "L" Then
                        data.AppendLine("<div class='left' style='float:left;'>Gl&auml;ubiger-Id</div>" & _creditorIds(bFirst - 1) & "<br />")
                        ' From v30 on, the sequence type is shown per transaction instead, next to
                        ' the BIC or in the amount row.
                        If _SEPAFormat < SEPAFormat.v30 Then
                            Select Case _PmtSeqType(bFirst - 1)
                                Case "OOFF" : data.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(bFirst - 1) & " - Einmal-Lastschrift<br />")
                                Case "FRST" : data.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(bFirst - 1) & " - Erst-Lastschrift<br />")
                                Case "RCUR" : data.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(bFirst - 1) & " - Folge-Lastschrift<br />")
                                Case "FNAL" : data.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(bFirst - 1) & " - Letzmalige Lastschrift<br />")
                            End Select
                        End If

                    End If
                    ' Only a 10-character value is shown, reordered from yyyy-MM-dd positions
                    ' (year 0-3, month 5-6, day 8-9) to dd.MM.yyyy.
                    If _ExctnDate(bFirst - 1).Length = 10 Then
                        data.AppendLine("<div class='left' style='float:left;'>Ausf&uuml;hrungsdatum</div>" & _ExctnDate(bFirst - 1).Substring(8, 2) & "." & _ExctnDate(bFirst - 1).Substring(5, 2) & "." & _ExctnDate(bFirst - 1).Substring(0, 4) & "<br />")
                    End If
                    data.AppendLine("<div class='left' style='float:left;'>Sammler-Referenz</div>" & _paymentInfoIds(bFirst - 1) & "<br />")
                    ' Per-group transaction counts and control sums appear only when the batch has
                    ' more than one group.
                    If _PmtInfCount > 1 Then
                        data.AppendLine("<div class='left' style='float:left;'>Transaktionen</div>" & _PmtSumDaten(bFirst - 1) & "<br />")
                        data.AppendLine("<div class='left' style='float:left;'>Kontrollsumme</div>" & _PmtSumBetrag(bFirst - 1).ToString("###,##0.00") & " &euro;<br />")
                    End If
                    If Not SkipTransaktionen Then
                        data.AppendLine("<div class='caption'>Transaktionen</div>")
                        ' Format 1 opens one table per group with a header row, and its columns
                        ' must match the cells appended per record below.
                        If _HTMLExportFormat = 1 Then
                            data.AppendLine("<table border='1' cellpadding='1' cellspacing='0' width='100%'>")
                            If _transferKind = "L" Then
                                If _SEPAFormat >= SEPAFormat.v30 Then
                                    data.AppendLine("<tr><td width='20%' valign='top'><b>Debitor</b></td><td width='20%'><b>IBAN<br>BIC (Lastschriftfolge)</b></td><td width='12%'>")
                                Else
                                    data.AppendLine("<tr><td width='20%' valign='top'><b>Debitor</b></td><td width='20%'><b>IBAN<br>BIC</b></td><td width='12%'>")
                                End If
                                data.AppendLine("<b>Betrag<br>ID</b></td><td width='13%'><b>Mandat<br>Datum</b></td><td valign='top'><b>Begleittext</b></td></tr>")
                            Else
                                data.AppendLine("<tr><td width='30%' valign='top'><b>Kreditor</b></td><td width='20%'><b>IBAN<br>BIC</b></td><td width='12%'>")
                                data.AppendLine("<b>Betrag<br>ID</b></td><td valign='top'><b>Begleittext</b></td></tr>")
                            End If
                        End If
                    End If
                    bFirst2 = True
                End If
                ' Spacing applies only outside table mode. Traced for debits (maxNum 6): the first
                ' group's records take slots 3 to 6, so the fifth record reaches 7, gets a page
                ' break and resets the count to 1, and each later page holds six records. A new
                ' group starts at slot 2, which gives five records before its first break.
                lngNum += 1
                If _HTMLExportFormat <> 1 Then
                    If lngNum > maxNum Then
                        pageBreak = "<div style='page-break-after:always;'>&nbsp;</div>" : lngNum = 1
                    Else
                        ' Records without a page break get a blank spacer div, except the first
                        ' one after a group header.
                        If bFirst2 Then
                            pageBreak = "" : bFirst2 = False
                        Else
                            pageBreak = "<div>&nbsp;</div>"
                        End If
                    End If
                End If
                If Not SkipTransaktionen Then
                    ' Field positions as the labels below use them: 1 transaction id, 2 amount, 3
                    ' name, 4 BIC, 5 IBAN, 6 remittance text, 7 mandate id, 8 signature date, 9
                    ' sequence type; a record lacking a position that is read raises
                    ' IndexOutOfRangeException.
                    Dim ia() As String = _Data(lngPos).Split("|")
                    If _HTMLExportFormat = 1 Then
                        data.Append("<tr><td valign='top'>" & ia(3) & "</td><td valign='top'>")
                        If _transferKind = "L" And _SEPAFormat >= SEPAFormat.v30 Then
                            data.Append(ia(5) & "<br>" & ia(4) & "  (" & ia(9) & ")")
                        Else
                            data.Append(ia(5) & "<br>" & ia(4))
                        End If
                        ' The " €" suffix is stripped in table mode only; the block layout shows
                        ' the amount as stored.
                        data.Append("</td><td align='top' nowrap='nowrap'>" & ia(2).Replace(" €", "") & "<br>" & ia(1) & "</td>")
                        If _transferKind = "L" Then
                            ' Mandate cells are added only for direct debits, matching the extra
                            ' header column.
                            data.Append("<td valign='top'>" & ia(7) & "<br>" & ia(8) & "</td>")
                        End If
                        data.AppendLine("<td valign='top'>" & ia(6) & "</td></tr>")
                    Else
                        ' The pageBreak chosen above precedes each record's own table.
                        data.Append(pageBreak & "<table border='0' cellpadding='1' cellspacing='1'>")
                        If _transferKind = "L" Then
                            data.AppendLine("<tr><td class='left' valign='top'>Debitor</td><td valign='top'>" & ia(3) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Debitor BIC</td><td valign='top'>" & ia(4) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Debitor IBAN</td><td valign='top'>" & ia(5) & "</td></tr>")
                            If _SEPAFormat >= SEPAFormat.v30 Then
                                data.AppendLine("<tr><td class='left' valign='top'>Betrag</td><td valign='top'>" & ia(2) & " (" & ia(9) & ")</td></tr>")
                            Else
                                data.AppendLine("<tr><td class='left' valign='top'>Betrag</td><td valign='top'>" & ia(2) & "</td></tr>")
                            End If
                            ' A NOTPROVIDED placeholder is shown as empty in this layout.
                            data.AppendLine("<tr><td class='left' valign='top'>Transaktions-ID</td><td valign='top'>" & ia(1).Replace("NOTPROVIDED", "") & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Mandat-ID</td><td valign='top'>" & ia(7) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Unterschriftsdatum</td><td valign='top'>" & ia(8) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Begleittext</td><td valign='top'>" & ia(6) & "</td></tr>")
                        Else
                            data.AppendLine("<tr><td class='left' valign='top'>Kreditor</td><td valign='top'>" & ia(3) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Kreditor BIC</td><td valign='top'>" & ia(4) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Kreditor IBAN</td><td valign='top'>" & ia(5) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Betrag</td><td valign='top'>" & ia(2) & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Transaktions-ID</td><td valign='top'>" & ia(1).Replace("NOTPROVIDED", "") & "</td></tr>")
                            data.AppendLine("<tr><td class='left' valign='top'>Begleittext</td><td valign='top'>" & ia(6) & "</td></tr>")
                        End If
                        data.AppendLine("</table>")
                    End If
                End If
            Next
            ' Closes the last group's table, since no later group change closes it inside the
            ' loop.
            If Not SkipTransaktionen AndAlso _HTMLExportFormat = 1 Then data.AppendLine("</table>")

            ' Filled last so that the body holds the fully built record markup.
            template = template.Replace("$(DATA)", data.ToString)

            Try
                ' Written with the class's _Encoding; any exception maps to ErrorSEPAExportHTML
                ' and a False result rather than propagating.
                IO.File.WriteAllText(Filename, template, _Encoding)
                Return True
            Catch ex As Exception
                _ErrCode = renvefenDTAErrCode.ErrorSEPAExportHTML : Return False
            End Try


        End Function

#End Region
#Region "Variablen"
        'Hier greifen wir auf die Felder aus dem allgemeinen Bereich zu

#End Region

#Region "ErrCode"


#End Region

    End Class

#Region "Speziell Lastschrift"

    ''' <summary>
    ''' Ordinals run from 0 to 7; Other is pinned to 9, leaving 8 unassigned.
    ''' </summary>
    Public Enum renvefenDTACreditCard
        EuroMasterCard
        VisaCard
        AmericanExpress
        DinersClub
        CarteBlanche
        Discover
        Enroute
        JCB
        Other = 9
    End Enum

    ''' <summary>
    ''' Without explicit values these run from 0 (ErrorNone) to 10 (ErrorLicenseVersion), with the
    ''' credit card errors taking 6 to 9.
    ''' </summary>
    Public Enum renvefenDTAErrCode
        ErrorNone
        ErrorLicense
        ErrorBlzLen
        ErrorBlzNotFound
        ErrorKtoInvalid
        ErrorKtoNoCheck
#Region "Kreditkartencodes"
        ErrorCCFirstDigits
        ErrorCCDigitCount
        ErrorCCInvalid
        ErrorCCUnknownType
#End Region
        ErrorLicenseVersion


#Region "SEPA"
        ''' <summary>
        ''' SEPA errors start at 200 and count up to ErrorSEPAExportHTML at 215;
        ''' ErrorSEPAWrongSeqType is pinned to 219, above the warnings at 216 to 218.
        ''' </summary>
        ErrorSEPAFileOpen = 200
        ErrorSEPANoFilename
        ErrorSEPABadKz
        ErrorSEPABadIBAN
        ErrorSEPABadBIC
        ErrorSEPANoInitgPtyNm
        ErrorSEPANoDbtrNm
        ErrorSEPANoCdtrNm
        ErrorSEPANoValue
        ErrorSEPANoCdtrId
        ErrorSEPANoRmtInf
        ErrorSEPANoMndtId
        ErrorSEPAWriteData
        ErrorSEPANoFileInit
        ErrorSEPANoFileEnd
        ErrorSEPAExportHTML
        ErrorSEPAWrongSeqType = 219

        'Warnungen
        ErrorSEPACalcIBAN = 216
        ''' <summary>
        ''' These follow ErrorSEPACalcIBAN as 217 and 218.
        ''' </summary>
        ErrorSEPACalcIBANWarning
        ErrorSEPACalcIBANNoUsage


#End Region

    End Enum
#End Region

End Class
