' Builds an HTML summary of a finished SEPA payment file. ExportHTML fills the placeholders of the
' project resource sepa with totals for the whole file, then builds the $(DATA) section from the
' pipe-delimited rows in _Data. It reads state prepared elsewhere in the class: the init and end
' flags, the per-block arrays indexed by block number minus one, and the rows themselves. Rows are
' grouped by the block number in their first field, and each new block gets a header and, in table
' format, its own table. Failures are reported through _ErrCode together with a False result.
Imports System.IO
Imports System.Text

Partial Public Class DtaFile
    Implements IDisposable

    ''' <summary>
    ''' Card kinds with fixed numeric values; 8 is not assigned, so Other is 9.
    ''' </summary>
    Public Enum renvefenDTACreditCard
        EuroMasterCard = 0
        VisaCard = 1
        AmericanExpress = 2
        DinersClub = 3
        CarteBlanche = 4
        Discover = 5
        Enroute = 6
        JCB = 7
        Other = 9
    End Enum

    ''' <summary>
    ''' Numeric codes stored in _ErrCode by failing calls; the SEPA-related codes start at 200, and
    ''' ErrorSEPAWrongSeqType (219) is declared ahead of 216 to 218.
    ''' </summary>
    Public Enum renvefenDTAErrCode
        ErrorNone = 0
        ErrorLicense = 1
        ErrorBlzLen = 2
        ErrorBlzNotFound = 3
        ErrorKtoInvalid = 4
        ErrorKtoNoCheck = 5
        ErrorCCFirstDigits = 6
        ErrorCCDigitCount = 7
        ErrorCCInvalid = 8
        ErrorCCUnknownType = 9
        ErrorLicenseVersion = 10
        ErrorSEPAFileOpen = 200
        ErrorSEPANoFilename = 201
        ErrorSEPABadKz = 202
        ErrorSEPABadIBAN = 203
        ErrorSEPABadBIC = 204
        ErrorSEPANoInitgPtyNm = 205
        ErrorSEPANoDbtrNm = 206
        ErrorSEPANoCdtrNm = 207
        ErrorSEPANoValue = 208
        ErrorSEPANoCdtrId = 209
        ErrorSEPANoRmtInf = 210
        ErrorSEPANoMndtId = 211
        ErrorSEPAWriteData = 212
        ErrorSEPANoFileInit = 213
        ErrorSEPANoFileEnd = 214
        ErrorSEPAExportHTML = 215
        ErrorSEPAWrongSeqType = 219
        ErrorSEPACalcIBAN = 216
        ErrorSEPACalcIBANWarning = 217
        ErrorSEPACalcIBANNoUsage = 218
    End Enum

    Partial Public Class SEPA
#Region "Konstanten"
        ''' <summary>
        ''' Bekannte SEPA Lastschriftarten
        ''' </summary>
        Public Enum SEPACode
            ''' <summary>
            ''' Basis Lastschrift
            ''' </summary>
            CORE = 0
            ''' <summary>
            ''' Firmen Lastschrift
            ''' </summary>
            B2B = 1
            ''' <summary>
            ''' Basis Lastschrift mit 1-Tages Frist
            ''' </summary>
            COR1 = 2
        End Enum
        ''' <summary>
        ''' Möglichkeit zum festlegen einer Dateiversion
        ''' </summary>
        Public Enum SEPAFormat
            ''' <summary>
            ''' Default Wert wird verwendet
            ''' </summary>
            UseDefault = 0
            ''' <summary>
            ''' alt (pain.001.002.03 / pain.008.002.02)
            ''' </summary>
            v25 = 1
            ''' <summary>
            ''' neu (pain.001.003.03 / pain.008.003.02)
            ''' </summary>
            v27 = 2
            ''' <summary>
            ''' neu! (pain.001.001.03 / pain.008.001.02)
            ''' </summary>
            v30 = 3
            ''' <summary>
            ''' neu! (pain.001.001.03 / pain.008.001.02)
            ''' </summary>
            v37 = 4
            ''' <summary>
            ''' andere Namen für v37
            ''' </summary>
            v31 = 4
            ''' <summary>
            ''' v31, v40 and v37 share the value 4, so comparisons such as _SEPAFormat &gt;=
            ''' SEPAFormat.v30 treat all three, and RB6 (99), as v30 or later.
            ''' </summary>
            v40 = 4
            ''' <summary>
            ''' Spezialformat
            ''' </summary>
            RB6 = 99
        End Enum

        ''' <summary>
        ''' SEPA Sequenztypen
        ''' </summary>
        Public Enum SEPASeqType
            ''' <summary>
            ''' Without explicit values these run from FRST = 0 to NONE = 4; ExportHTML matches
            ''' sequence types by their four-letter text instead.
            ''' </summary>
            FRST
            RCUR
            OOFF
            FNAL
            NONE
        End Enum

        Public Enum SEPAInstrPrty
            NORM
            HIGH
        End Enum

#End Region

        ''' <summary>
        ''' Exportiert eine Übersicht der Inhalte als HTML Datei
        ''' </summary>
        ''' <param name="Filename">Exportfilename</param>
        ''' <param name="SkipTransaktionen">Können die Transaktionen übersprungen werden</param>
        Public Function ExportHTML(ByVal Filename As String, ByVal SkipTransaktionen As Boolean) As Boolean
            ' Both flags are checked before anything is built, so a refused export writes no file
            ' and changes only _ErrCode.
            If _FileInitOk = False Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileInit
                Return False
            End If
            If _FileEndOk = False Then
                _ErrCode = renvefenDTAErrCode.ErrorSEPANoFileEnd
                Return False
            End If

            Dim Ret As String = My.Resources.sepa
            ' Only "L" is labelled as direct debits; any other PaymentKind, not only "G", is
            ' labelled as transfers.
            Ret = Ret.Replace("$(AUFTRAGSFORM)", IIf(PaymentKind = "L", "Lastschriften", "&Uuml;berweisungen"))

            ' The organisation id takes precedence over the private id: name "X" with org id "1"
            ' becomes "X (Id: 1)". When both ids are empty, only the name is shown.
            If _InitgPtyOrgId.Length > 0 Then
                Ret = Ret.Replace("$(NAME)", _InitgPtyName & " (Id: " & _InitgPtyOrgId & ")")
            ElseIf _InitgPtyPrvtId.Length > 0 Then
                Ret = Ret.Replace("$(NAME)", _InitgPtyName & " (Id: " & _InitgPtyPrvtId & ")")
            Else
                Ret = Ret.Replace("$(NAME)", _InitgPtyName)
            End If
            ' The date printed is the moment of export, not a date taken from the payment data.
            Ret = Ret.Replace("$(CREATION_DATE)", Date.Now.ToString("dd.MM.yyyy"))
            Ret = Ret.Replace("$(DS_GESAMT)", _SumDaten)
            ' The pattern uses the current culture's separators, so 1234.5 prints as 1,234.50
            ' under an English culture and as 1.234,50 under a German one.
            Ret = Ret.Replace("$(DS_SUMME)", _SumBetrag.ToString("###,##0.00") & " &euro;")
            Ret = Ret.Replace("$(MSGID)", _MsgId)

            Dim sBuilder As New System.Text.StringBuilder
            Dim sPageBreak As String = ""
            Dim i As Integer
            ' Counts blocks on the current printed page. It starts at 2 on the first page and
            ' restarts at 1 after every break; MaxContent is the limit it may reach.
            Dim PageContent As Integer = 2
            Dim MaxContent As Integer = 6
            Dim KontoInhaber As Integer = 0
            ' Suppresses the spacer in front of the first card after each block header.
            Dim bFirst As Boolean = True

            ' "Kreditor" stays in place for any PaymentKind other than "G".
            Dim xTitle As String = "Kreditor"
            If PaymentKind = "G" Then
                MaxContent = 8 'bei Überweisungen können mehr Transaktionen je Seite ausgegeben werden
                xTitle = "Debitor"
            Else
                'Art der Lastschrift mit ausgeben
                sBuilder.Append("<div class='left' style='float:left;'>Art der Lastschrift</div>")
                ' Any other LocalInstrumentCode leaves the label with no text after it.
                Select Case LocalInstrumentCode
                    Case "CORE"
                        sBuilder.Append("CORE - Basislastschrift<br />")
                    Case "B2B"
                        sBuilder.Append("B2B - Firmenlastschrift<br />")
                    Case "COR1"
                        sBuilder.Append("COR1 - Basislastschrift mit D-1-Vereinbarung<br />")
                End Select
            End If

            ' Rows must be sorted by block number: each change of the first field starts a new
            ' header, so a block whose rows are split up gets its header repeated.
            For i = 0 To _Data.Count - 1
                ' Val turns a missing or non-numeric first field into 0, which equals the starting
                ' KontoInhaber, so such rows get no header of their own.
                If Val(_Data(i).Split("|")(0)) <> KontoInhaber Then
                    KontoInhaber = Val(_Data(i).Split("|")(0))
                    ' Every block numbered above 1 starts on a new page; in table format, the
                    ' previous block's table is closed first.
                    If KontoInhaber > 1 Then
                        If SkipTransaktionen = False AndAlso _HTMLExportFormat = 1 Then sBuilder.AppendLine("</table>")
                        sBuilder.AppendLine("<div style='page-break-after:always;'>&nbsp;</div>")
                        PageContent = 1
                    End If

                    sBuilder.AppendLine("<div class='caption'>" & xTitle & " Informationen</div>")
                    ' Block numbers are 1-based while the arrays are 0-based, so block 1 reads
                    ' element 0 of _DebKredName, _DebKredBIC and the other arrays.
                    sBuilder.AppendLine("<div class='left' style='float:left;'>" & xTitle & "</div>" & _DebKredName(KontoInhaber - 1) & "<br />")
                    sBuilder.AppendLine("<div class='left' style='float:left;'>" & xTitle & " BIC</div>" & _DebKredBIC(KontoInhaber - 1) & "<br />")
                    sBuilder.AppendLine("<div class='left' style='float:left;'>" & xTitle & " IBAN</div>" & _DebKredIBAN(KontoInhaber - 1) & "<br />")
                    If PaymentKind = "L" Then
                        sBuilder.AppendLine("<div class='left' style='float:left;'>Gl&auml;ubiger-Id</div>" & CreditorIds(KontoInhaber - 1) & "<br />")

                        ' Before v30 the sequence type belongs to the whole block and is shown
                        ' here; from v30 on it is shown per row from Info(9) instead.
                        If _SEPAFormat < SEPAFormat.v30 Then
                            Select Case _PmtSeqType(KontoInhaber - 1)
                                Case "OOFF"
                                    sBuilder.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(KontoInhaber - 1) & " - Einmal-Lastschrift<br />")

                                Case "FRST"
                                    sBuilder.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(KontoInhaber - 1) & " - Erst-Lastschrift<br />")
                                Case "RCUR"
                                    sBuilder.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(KontoInhaber - 1) & " - Folge-Lastschrift<br />")

                                Case "FNAL"
                                    sBuilder.AppendLine("<div class='left' style='float:left;'>Lastschriftfolge</div>" & _PmtSeqType(KontoInhaber - 1) & " - Letzmalige Lastschrift<br />")
                            End Select
                        End If

                    End If
                    ' The stored date is expected as yyyy-MM-dd and is rearranged to dd.MM.yyyy by
                    ' character position; only its length of 10 is checked, and any other length
                    ' omits the line.
                    If _ExctnDate(KontoInhaber - 1).Length = 10 Then
                        If _ExctnTime(KontoInhaber - 1).Length > 0 Then
                            sBuilder.AppendLine("<div class='left' style='float:left;'>Ausf&uuml;hrungsdatum</div>" & _ExctnDate(KontoInhaber - 1).Substring(8, 2) & "." & _ExctnDate(KontoInhaber - 1).Substring(5, 2) & "." & _ExctnDate(KontoInhaber - 1).Substring(0, 4) & " " & _ExctnTime(KontoInhaber - 1) & " Uhr<br />")
                        Else
                            sBuilder.AppendLine("<div class='left' style='float:left;'>Ausf&uuml;hrungsdatum</div>" & _ExctnDate(KontoInhaber - 1).Substring(8, 2) & "." & _ExctnDate(KontoInhaber - 1).Substring(5, 2) & "." & _ExctnDate(KontoInhaber - 1).Substring(0, 4) & "<br />")
                        End If
                    End If

                    sBuilder.AppendLine("<div class='left' style='float:left;'>Sammler-Referenz</div>" & PaymentInfoIds(KontoInhaber - 1) & "<br />")

                    ' Per-block counts and sums are printed only when the file has more than one
                    ' payment block, because otherwise they would equal the file totals in the
                    ' template.
                    If _PmtInfCount > 1 Then
                        sBuilder.AppendLine("<div class='left' style='float:left;'>Transaktionen</div>" & _PmtSumDaten(KontoInhaber - 1) & "<br />")
                        sBuilder.AppendLine("<div class='left' style='float:left;'>Kontrollsumme</div>" & _PmtSumBetrag(KontoInhaber - 1).ToString("###,##0.00") & " &euro;<br />")
                    End If

                    ' With SkipTransaktionen set, only block headers are written, and no tables
                    ' are opened or closed.
                    If SkipTransaktionen = False Then
                        sBuilder.AppendLine("<div class='caption'>Transaktionen</div>")

                        If _HTMLExportFormat = 1 Then
                            sBuilder.AppendLine("<table border='1' cellpadding='1' cellspacing='0' width='100%'>")
                            If PaymentKind = "L" Then
                                If _SEPAFormat >= SEPAFormat.v30 Then
                                    sBuilder.AppendLine("<tr><td width='20%' valign='top'><b>Debitor</b></td><td width='20%'><b>IBAN<br>BIC (Lastschriftfolge)</b></td><td width='12%'>")
                                Else
                                    sBuilder.AppendLine("<tr><td width='20%' valign='top'><b>Debitor</b></td><td width='20%'><b>IBAN<br>BIC</b></td><td width='12%'>")
                                End If
                                sBuilder.AppendLine("<b>Betrag<br>ID</b></td><td width='13%'><b>Mandat<br>Datum</b></td><td valign='top'><b>Begleittext</b></td></tr>")
                            Else
                                sBuilder.AppendLine("<tr><td width='30%' valign='top'><b>Kreditor</b></td><td width='20%'><b>IBAN<br>BIC</b></td><td width='12%'>")
                                sBuilder.AppendLine("<b>Betrag<br>ID</b></td><td valign='top'><b>Begleittext</b></td></tr>")
                            End If
                        End If
                    End If
                    ' Each new block starts its cards without a spacer.
                    bFirst = True
                End If

                ' Paging applies only to the card format. Trace: on page one, rows take counts 3
                ' to 6, so four fit. The fifth reaches 7, gets a page break and resets to 1,
                ' leaving six cards per later page (eight for "G").
                PageContent += 1
                If _HTMLExportFormat <> 1 Then
                    If PageContent > MaxContent Then
                        sPageBreak = "<div style='page-break-after:always;'>&nbsp;</div>"
                        PageContent = 1
                    ElseIf bFirst Then
                        sPageBreak = ""
                        bFirst = False
                    Else
                        sPageBreak = "<div>&nbsp;</div>"
                    End If
                End If

                If SkipTransaktionen = False Then
                    ' Field layout by the labels used below: 1 transaction id, 2 amount text, 3
                    ' name, 4 BIC, 5 IBAN, 6 Begleittext, 7 mandate id, 8 signature date, 9
                    ' sequence type. Direct debits need all ten fields.
                    Dim Info As String() = _Data(i).Split("|")
                    If _HTMLExportFormat = 1 Then
                        sBuilder.Append("<tr><td valign='top'>" & Info(3) & "</td><td valign='top'>")
                        If PaymentKind = "L" And _SEPAFormat >= SEPAFormat.v30 Then
                            sBuilder.Append(Info(5) & "<br>" & Info(4) & "  (" & Info(9) & ")")
                        Else
                            sBuilder.Append(Info(5) & "<br>" & Info(4))
                        End If
                        ' The table view removes " &euro;" from the amount and keeps "NOTPROVIDED"
                        ' in the id; the card view below does the opposite.
                        sBuilder.Append("</td><td align='top' nowrap='nowrap'>" & Info(2).Replace(" &euro;", "") & "<br>" & Info(1) & "</td>")
                        If PaymentKind = "L" Then sBuilder.Append("<td valign='top'>" & Info(7) & "<br>" & Info(8) & "</td>")
                        sBuilder.AppendLine("<td valign='top'>" & Info(6) & "</td></tr>")
                    Else
                        sBuilder.Append(sPageBreak & "<table border='0' cellpadding='1' cellspacing='1'>")
                        If PaymentKind = "L" Then
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Debitor</td><td valign='top'>" & Info(3) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Debitor BIC</td><td valign='top'>" & Info(4) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Debitor IBAN</td><td valign='top'>" & Info(5) & "</td></tr>")
                            If _SEPAFormat >= SEPAFormat.v30 Then
                                sBuilder.AppendLine("<tr><td class='left' valign='top'>Betrag</td><td valign='top'>" & Info(2) & " (" & Info(9) & ")" & "</td></tr>")
                            Else
                                sBuilder.AppendLine("<tr><td class='left' valign='top'>Betrag</td><td valign='top'>" & Info(2) & "</td></tr>")
                            End If
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Transaktions-ID</td><td valign='top'>" & Info(1).Replace("NOTPROVIDED", "") & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Mandat-ID</td><td valign='top'>" & Info(7) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Unterschriftsdatum</td><td valign='top'>" & Info(8) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Begleittext</td><td valign='top'>" & Info(6) & "</td></tr>")
                        Else
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Kreditor</td><td valign='top'>" & Info(3) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Kreditor BIC</td><td valign='top'>" & Info(4) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Kreditor IBAN</td><td valign='top'>" & Info(5) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Betrag</td><td valign='top'>" & Info(2) & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Transaktions-ID</td><td valign='top'>" & Info(1).Replace("NOTPROVIDED", "") & "</td></tr>")
                            sBuilder.AppendLine("<tr><td class='left' valign='top'>Begleittext</td><td valign='top'>" & Info(6) & "</td></tr>")
                        End If
                        sBuilder.AppendLine("</table>")
                    End If
                End If
            Next

            ' Closes the table of the last block, which the loop itself never closes.
            If (SkipTransaktionen = False) AndAlso _HTMLExportFormat = 1 Then sBuilder.AppendLine("</table>")

            ' $(DATA) is replaced last, so row text containing strings such as $(NAME) is never
            ' substituted.
            Ret = Ret.Replace("$(DATA)", sBuilder.ToString)

            Try
                ' Any exception (bad path, missing rights, locked file) is reduced to
                ' ErrorSEPAExportHTML and False, and its details are discarded.
                System.IO.File.WriteAllText(Filename, Ret, _Encoding)
                Return True
            Catch x As Exception
                _ErrCode = renvefenDTAErrCode.ErrorSEPAExportHTML
                Return False
            End Try
        End Function
    End Class
End Class
