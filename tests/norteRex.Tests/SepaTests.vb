''' <summary>
''' Builds SEPA payment XML through DtaFile.SEPA in the order its methods need: CreateFile, then
''' FileInit to open a block of transfers ("G") or debits ("L"), FileAddRec for each record, and
''' finally FileEnd. An empty filename keeps the result in XMLDoc, while a filename writes the file
''' and leaves XMLDoc Nothing. Assertions read element texts in document order through Tags, group
''' header first and then each block. In trial mode every record's name and remittance text come out
''' as DemoName and DemoText.
''' </summary>
Public Class SepaTests
    Private Const IBAN1 As String = "DE89370400440532013000"
    Private Const IBAN2 As String = "DE02120300000000202051"
    Private Const IBAN3 As String = "DE02500105170137075030"
    Private Const CdtrId As String = "DE98ZZZ09999999999"
    Private Const DemoName As String = "H. Mustermann"
    Private Const DemoText As String = "renvefen.Dta - unregistrierte Demoversion"

    ''' <summary>
    ''' GetElementsByTagName searches the whole subtree, so matches from the header and from all
    ''' blocks come back in document order.
    ''' </summary>
    Private Shared Function Tags(E As Xml.XmlElement, Name As String) As String()
        Return E.GetElementsByTagName(Name).Cast(Of Xml.XmlNode).Select(Function(n) n.InnerText).ToArray()
    End Function

    ' A transfer ("G") or debit ("L") block of two records, 12.50 and 1000.25.
    ' Shown: the trial boxes closed before CreateFile (New DtaFile("DEMO") shows one).
    Private Shared Function TwoRecords(Kz As String, Filename As String, Optional ByRef Shown As Integer = 0) As DtaFile.SEPA
        Dim Before = TrialBox.Closed
        TrialBox.Demo()
        ' Waits up to five seconds for the watcher to count the box raised by Demo's constructor;
        ' a timeout is not asserted and the build goes on.
        Threading.SpinWait.SpinUntil(Function() TrialBox.Closed > Before, 5000)
        Shown = TrialBox.Closed
        Dim Sepa As New DtaFile.SEPA
        Assert.True(Sepa.CreateFile(Filename, "REF1", New Date(2025, 3, 4)))
        Assert.True(Sepa.FileInit(Kz, "Firma A", "Konto A", IBAN1, "COBADEFFXXX", CdtrId, SEPACode.CORE, SEPASeqType.FRST))
        ' Only this record gives a recipient BIC and a signature date. The next record omits both,
        ' which writes no BIC element and today's date.
        Assert.True(Sepa.FileAddRec("E1", 12.5, "Emp 1", IBAN2, "BYLADEM1001", "Rechnung 1", "M-001", New Date(2020, 1, 2)))
        Assert.True(Sepa.FileAddRec("E2", 1000.25, "Emp 2", IBAN3, "", "Rechnung 2", "M-002"))
        Return Sepa
    End Function

    <Fact>
    Public Sub CreditTransferFile()
        Dim Filename = Path.Combine(Path.GetTempPath(), "sepa-g.xml")
        Dim Shown As Integer
        Dim Sepa = TwoRecords("G", Filename, Shown)
        ' A further box is counted after Shown, so building the file raised the trial box again.
        Assert.True(Threading.SpinWait.SpinUntil(Function() TrialBox.Closed > Shown, 5000))
        Assert.True(Sepa.FileEnd())
        Assert.Null(Sepa.XMLDoc)
        Dim Doc As New Xml.XmlDocument
        Doc.Load(Filename)
        File.Delete(Filename)
        Dim Root = Doc.DocumentElement
        Assert.Equal(2, Sepa.SumDaten)
        ' 12.50 + 1000.25 = 1012.75. The count and the sum each appear twice in the XML, once in
        ' the group header and once in the single block.
        Assert.Equal(1012.75, Sepa.SumValue)
        Assert.Equal({Sepa.MsgId}, Tags(Root, "MsgId"))
        Assert.Equal({"2", "2"}, Tags(Root, "NbOfTxs"))
        Assert.Equal({"1012.75", "1012.75"}, Tags(Root, "CtrlSum"))
        Assert.Equal({IBAN1, IBAN2, IBAN3}, Tags(Root, "IBAN"))
        Assert.Equal({"COBADEFFXXX", "BYLADEM1001"}, Tags(Root, "BICFI"))
        ' The originator and account names from FileInit come first, then one demo name per
        ' record.
        Assert.Equal({"Firma A", "Konto A", DemoName, DemoName}, Tags(Root, "Nm"))
        Assert.Equal({DemoText, DemoText}, Tags(Root, "Ustrd"))
    End Sub

    <Fact>
    Public Sub DirectDebitInMemory()
        Dim Sepa = TwoRecords("L", "")
        Assert.True(Sepa.FileEnd())
        Dim Root = Sepa.XMLDoc.DocumentElement
        Assert.Equal("CstmrDrctDbtInitn", Root.FirstChild.Name)
        Assert.StartsWith("urn:iso:std:iso:20022:tech:xsd:pain.008.", Root.NamespaceURI)
        Assert.Equal({"2", "2"}, Tags(Root, "NbOfTxs"))
        Assert.Equal({"1012.75", "1012.75"}, Tags(Root, "CtrlSum"))
        Assert.Equal({"CORE"}, Tags(Root, "LclInstrm"))
        Assert.Equal({"FRST"}, Tags(Root, "SeqTp"))
        ' Id occurs at several levels, so only the presence of the creditor identifier is checked.
        Assert.Contains(CdtrId, Tags(Root, "Id"))
        Assert.Equal({"M-001", "M-002"}, Tags(Root, "MndtId"))
        Assert.Equal({"2020-01-02", Date.Now.ToString("yyyy-MM-dd")}, Tags(Root, "DtOfSgntr"))
        Assert.Equal({IBAN1, IBAN2, IBAN3}, Tags(Root, "IBAN"))
        Assert.Equal({"Firma A", "Konto A", DemoName, DemoName}, Tags(Root, "Nm"))
    End Sub

    ' Blocks without records are dropped, by the next FileInit or by FileEnd.
    <Theory>
    <InlineData(True, True)>
    <InlineData(False, False)>
    Public Sub TwoBlocksInOneFile(ToFile As Boolean, Compress As Boolean)
        ' One row writes a compressed file and the other builds uncompressed in memory; both must
        ' yield the same elements.
        Dim Filename = If(ToFile, Path.Combine(Path.GetTempPath(), "sepa-2.xml"), "")
        TrialBox.Demo()
        Dim Sepa As New DtaFile.SEPA With {.CompressXml = Compress}
        Sepa.CreateFile(Filename, "REF1", New Date(2025, 3, 4))
        Assert.True(Sepa.FileInit("G", "Firma A", "Konto A", IBAN1, "COBADEFFXXX"))
        Sepa.FileAddRec("E1", 12.5, "Emp 1", IBAN2, "", "Rechnung 1")
        Sepa.FileAddRec("E2", 1000.25, "Emp 2", IBAN3, "", "Rechnung 2")
        Assert.True(Sepa.FileInit("G", "Firma A", "Konto B", IBAN2, "", "EMPTY", New Date(2025, 3, 5)))
        ' This block passes its own reference and date, while the first took REF1 and the date
        ' from CreateFile.
        Assert.True(Sepa.FileInit("G", "Firma A", "Konto C", IBAN3, "", "REF3", New Date(2025, 3, 6)))
        Sepa.FileAddRec("E3", 7, "Emp 3", IBAN1, "", "Rechnung 3")
        Assert.True(Sepa.FileInit("G", "Firma A", "Konto D", IBAN1, ""))
        Assert.True(Sepa.FileEnd())
        Dim Doc = Sepa.XMLDoc
        If ToFile Then
            Doc = New Xml.XmlDocument
            Doc.Load(Filename)
            File.Delete(Filename)
        End If
        Dim Root = Doc.DocumentElement
        Assert.Equal({"REF1", "REF3"}, Tags(Root, "PmtInfId"))
        ' The header has 3 = 2 + 1 records and 1019.75 = 1012.75 + 7.00; the empty blocks add
        ' nothing.
        Assert.Equal({"3", "2", "1"}, Tags(Root, "NbOfTxs"))
        Assert.Equal({"1019.75", "1012.75", "7.00"}, Tags(Root, "CtrlSum"))
        Assert.Equal({"2025-03-04", "2025-03-06"}, Tags(Root, "ReqdExctnDt"))
        ' Block one's originator and its two recipients come first, then block three's originator
        ' and recipient.
        Assert.Equal({IBAN1, IBAN2, IBAN3, IBAN3, IBAN1}, Tags(Root, "IBAN"))
        ' SumDaten counts records over the whole file, not per block.
        Assert.Equal(3, Sepa.SumDaten)
    End Sub

    ' A refused FileInit closes the block before it once; the retry must not close it again.
    <Fact>
    Public Sub RetryAfterRefusedBlock()
        TrialBox.Demo()
        Dim Sepa As New DtaFile.SEPA
        Sepa.CreateFile("", "REF1", New Date(2025, 3, 4))
        Assert.True(Sepa.FileInit("G", "Firma A", "Konto A", IBAN1, ""))
        Sepa.FileAddRec("E1", 12.5, "Emp 1", IBAN2, "", "Rechnung 1")
        ' Check digits 00 make this IBAN invalid, so the block is refused.
        Assert.False(Sepa.FileInit("G", "Firma A", "Konto B", "DE00370400440532013000", ""))
        Assert.True(Sepa.FileInit("G", "Firma A", "Konto B", IBAN3, ""))
        Sepa.FileAddRec("E2", 7, "Emp 2", IBAN2, "", "Rechnung 2")
        Assert.True(Sepa.FileEnd())
        Dim Root = Sepa.XMLDoc.DocumentElement
        ' The second block, given no reference, gets the generated reference 0002.
        Assert.Equal({"REF1", "0002"}, Tags(Root, "PmtInfId"))
        Assert.Equal({"2", "1", "1"}, Tags(Root, "NbOfTxs"))
    End Sub

    ''' <summary>
    ''' v30 gives pain.001.001.03 or pain.008.001.02 with a BIC element and a plain-text date. v37
    ''' gives pain.001.001.09 or pain.008.001.08 with BICFI, and only the v37 transfer wraps the
    ''' date, in Dt or, with RealTime, in DtTm.
    ''' </summary>
    <Theory>
    <InlineData(SEPAFormat.v30, "G", False, "pain.001.001.03", "BIC", "#text", "2025-03-04")>
    <InlineData(SEPAFormat.v37, "G", False, "pain.001.001.09", "BICFI", "Dt", "2025-03-04")>
    <InlineData(SEPAFormat.v37, "G", True, "pain.001.001.09", "BICFI", "DtTm", "2025-03-04T13:30:00.000Z")>
    <InlineData(SEPAFormat.v30, "L", False, "pain.008.001.02", "BIC", "#text", "2025-03-04")>
    <InlineData(SEPAFormat.v37, "L", False, "pain.008.001.08", "BICFI", "#text", "2025-03-04")>
    Public Sub XmlFormatChoosesSchemaBicAndDate(Fmt As SEPAFormat, Kz As String, RealTime As Boolean, Pain As String, Bic As String, DateForm As String, Datum As String)
        TrialBox.Demo()
        Dim Sepa As New DtaFile.SEPA With {.XmlFormat = Fmt}
        ' The time part shows only in the real-time row, where 14:30 is expected as 13:30:00.000Z.
        Sepa.CreateFile("", "REF1", New Date(2025, 3, 4, 14, 30, 0))
        Sepa.RealTime = RealTime
        Assert.True(Sepa.FileInit(Kz, "Firma A", "Konto A", IBAN1, "COBADEFFXXX", CdtrId, SEPACode.CORE, SEPASeqType.FRST))
        Assert.True(Sepa.FileAddRec("E1", 12.5, "Emp 1", IBAN2, "BYLADEM1001", "Rechnung 1", "M-001"))
        Assert.True(Sepa.FileEnd())
        Dim Root = Sepa.XMLDoc.DocumentElement
        Assert.Equal("urn:iso:std:iso:20022:tech:xsd:" & Pain, Root.NamespaceURI)
        ' Each FinInstnId, one for the originator and one for the recipient, starts with the
        ' element that holds the BIC.
        Assert.Equal({Bic, Bic}, Root.GetElementsByTagName("FinInstnId").Cast(Of Xml.XmlNode).Select(Function(n) n.FirstChild.Name))
        ' Transfers carry ReqdExctnDt and debits ReqdColltnDt. Its first child is either a text
        ' node, named #text, or a Dt or DtTm element.
        Dim Dt = Root.GetElementsByTagName(If(Kz = "G", "ReqdExctnDt", "ReqdColltnDt"))(0).FirstChild
        Assert.Equal(DateForm, Dt.Name)
        Assert.Equal(Datum, Dt.InnerText)
    End Sub

    ''' <summary>
    ''' Rows in order: no open block, zero amount, recipient IBAN with check digits 00, originator
    ''' IBAN one character short, a nine-character BIC on either side, a debit without creditor
    ''' identifier, and a debit record without mandate id.
    ''' </summary>
    <Theory>
    <InlineData("", IBAN1, "", "", 5.0, IBAN2, "", DtaFile.renvefenDTAErrCode.ErrorSEPANoFileInit)>
    <InlineData("G", IBAN1, "", "", 0.0, IBAN2, "", DtaFile.renvefenDTAErrCode.ErrorSEPANoValue)>
    <InlineData("G", IBAN1, "", "", 5.0, "DE00370400440532013000", "", DtaFile.renvefenDTAErrCode.ErrorSEPABadIBAN)>
    <InlineData("G", "DE8937040044053201300", "", "", 5.0, IBAN2, "", DtaFile.renvefenDTAErrCode.ErrorSEPABadIBAN)>
    <InlineData("G", IBAN1, "COBADEFF1", "", 5.0, IBAN2, "", DtaFile.renvefenDTAErrCode.ErrorSEPABadBIC)>
    <InlineData("G", IBAN1, "", "", 5.0, IBAN2, "BYLADEM10", DtaFile.renvefenDTAErrCode.ErrorSEPABadBIC)>
    <InlineData("L", IBAN1, "", "", 5.0, IBAN2, "", DtaFile.renvefenDTAErrCode.ErrorSEPANoCdtrId)>
    <InlineData("L", IBAN1, "", CdtrId, 5.0, IBAN2, "", DtaFile.renvefenDTAErrCode.ErrorSEPANoMndtId)>
    Public Sub Refusals(Kz As String, IBAN As String, BIC As String, Id As String, Amt As Double, RecIBAN As String, RecBIC As String, Err As DtaFile.renvefenDTAErrCode)
        TrialBox.Demo()
        Dim Sepa As New DtaFile.SEPA
        Sepa.CreateFile("")
        ' An empty Kz skips FileInit, so FileAddRec runs with no block open. Otherwise FileAddRec
        ' runs only after FileInit succeeded, and the first call that refuses sets ErrCode.
        Dim Ok = Kz = "" OrElse Sepa.FileInit(Kz, "Firma A", "Konto A", IBAN, BIC, Id, SEPACode.CORE, SEPASeqType.FRST)
        If Ok Then Ok = Sepa.FileAddRec("E1", Amt, "Emp 1", RecIBAN, RecBIC, "Rechnung 1")
        Assert.False(Ok)
        Assert.Equal(Err, Sepa.ErrCode)
    End Sub

    <Theory>
    <InlineData("G", 0, False, "<td class='left' valign='top'>Betrag</td><td valign='top'>12.50 &euro;</td>")>
    <InlineData("L", 0, False, "<td class='left' valign='top'>Mandat-ID</td><td valign='top'>M-001</td>")>
    <InlineData("G", 1, False, "<td align='top' nowrap='nowrap'>12.50<br>E1</td>")>
    <InlineData("L", 1, False, "<td valign='top'>M-001<br>02.01.2020</td>")>
    <InlineData("G", 1, True, "Sammler-Referenz</div>REF1<br />")>
    Public Sub ExportHTMLAfterFileEnd(Kz As String, Format As Integer, Skip As Boolean, Expected As String)
        Dim Filename = Path.Combine(Path.GetTempPath(), "sepa.html")
        Dim Sepa = TwoRecords(Kz, "")
        Sepa.HTMLExportFormat = Format
        Assert.False(Sepa.ExportHTML(Filename, Skip))
        Assert.Equal(DtaFile.renvefenDTAErrCode.ErrorSEPANoFileEnd, Sepa.ErrCode)
        Sepa.FileEnd()
        Assert.True(Sepa.ExportHTML(Filename, Skip))
        Dim Html = File.ReadAllText(Filename)
        File.Delete(Filename)
        ' No text starting with $( is left unreplaced in the output.
        Assert.DoesNotContain("$(", Html)
        Assert.Contains(Sepa.MsgId, Html)
        Assert.Contains("</div>2<br />", Html)
        ' The total uses a comma as thousands separator and a point before the cents.
        Assert.Contains("</div>1,012.75 &euro;<br />", Html)
        Assert.Contains("IBAN</div>" & IBAN1, Html)
        Assert.Contains(Expected, Html)
        ' With Skip the per-record part is left out, so neither the demo name nor the second
        ' recipient's IBAN appears; without it both do.
        Assert.Equal(Not Skip, Html.Contains(DemoName) AndAlso Html.Contains(IBAN3))
    End Sub
End Class
