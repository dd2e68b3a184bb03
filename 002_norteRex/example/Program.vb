''' <summary>
''' The host's part: checks an account, works out its IBAN and writes a SEPA credit transfer
''' with two records and its HTML overview, all in trial mode with the built-in "DEMO" key.
''' Arguments: [Blz] [KontoNr] [Folder]; the defaults use the shipped bank records.
''' </summary>
Module Program

    ''' <summary>
    ''' Reads up to three positional arguments and uses a default for each one that is missing. It
    ''' then checks the account, looks up the bank and calculates the IBAN before it writes the
    ''' transfer file, because FileInit takes that IBAN and BIC. A failed account check is only
    ''' printed. A failed bank lookup, IBAN calculation or file step prints its ErrCode and ends
    ''' with exit code 1.
    ''' </summary>
    Sub Main(ByVal Args() As String)
        Dim Blz As String = If(Args.Length > 0, Args(0), "37040044")
        Dim KontoNr As String = If(Args.Length > 1, Args(1), "532013000")
        Dim Folder As String = If(Args.Length > 2, Args(2), Directory.GetCurrentDirectory())

        Dim Dta As New DtaFile("DEMO")
        Console.WriteLine("Bankdaten vom " & Dta.BlzFileDate)

        ' A False result does not stop the run, and the bank lookup and IBAN steps below still go
        ' ahead.
        Dim KtoOk As Boolean = Dta.CheckKontoNr(Blz, KontoNr)
        Console.WriteLine("CheckKontoNr(" & DtaFile.FormatBlz(Blz) & ", " & KontoNr & "): " & KtoOk & " (" & Dta.ErrCode.ToString & ")")

        Dim Item As New DtaFile.BlzItem(Blz)
        If Not Item.IsValid Then
            Console.WriteLine("Bank " & Blz & ": " & Item.ErrCode.ToString)
            Environment.Exit(1)
        End If
        Console.WriteLine("Bank: " & Item.Name & ", " & Item.Plz & " " & Item.Ort & ", BIC " & Item.BIC)
        If Not Item.CalcIBAN(KontoNr) Then
            Console.WriteLine("CalcIBAN: " & Item.ErrCode.ToString)
            Environment.Exit(1)
        End If
        Console.WriteLine("IBAN: " & Item.IBAN)
        Console.WriteLine("IBANIsValid(" & Item.IBAN & ", " & Item.BIC & "): " & Dta.IBANIsValid(Item.IBAN, Item.BIC) & " (" & Dta.ErrCode.ToString & ")")

        Dim XmlFile As String = Path.Combine(Folder, "sepa.xml")
        Dim HtmlFile As String = Path.Combine(Folder, "sepa.htm")
        Dim Sepa As New DtaFile.SEPA()
        ' AndAlso stops at the first step that returns False, so the ErrCode printed below is read
        ' right after that step.
        Dim Ok As Boolean = Sepa.CreateFile(XmlFile) AndAlso
            Sepa.FileInit("G", "Muster GmbH", "Muster GmbH", Item.IBAN, Item.BIC) AndAlso
            Sepa.FileAddRec("RE-1001", 119.0, "Erika Beispiel", "DE75500105171234567897", "INGDDEFFXXX", "Rechnung 1001") AndAlso
            Sepa.FileAddRec("RE-1002", 45.5, "Max Mustermann", "DE84100100101234567898", "PBNKDEFFXXX", "Rechnung 1002") AndAlso
            Sepa.FileEnd() AndAlso
            Sepa.ExportHTML(HtmlFile)
        If Not Ok Then
            Console.WriteLine("SEPA: " & Sepa.ErrCode.ToString)
            Environment.Exit(1)
        End If
        ' The "0.00" format uses the decimal separator of the current culture.
        Console.WriteLine("SEPA: " & XmlFile & ", " & Sepa.SumDaten & " Buchungen, Summe " & Sepa.SumValue.ToString("0.00") & ", MsgId " & Sepa.MsgId)
        Console.WriteLine("Übersicht: " & HtmlFile)
    End Sub

End Module
