Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property GENODE51DIE() As String
            Get
                Return ResourceManager.GetString("GENODE51DIE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51DIL() As String
            Get
                Return ResourceManager.GetString("GENODE51DIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51DRE() As String
            Get
                Return ResourceManager.GetString("GENODE51DRE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51DSA() As String
            Get
                Return ResourceManager.GetString("GENODE51DSA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51EGE() As String
            Get
                Return ResourceManager.GetString("GENODE51EGE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51EPT() As String
            Get
                Return ResourceManager.GetString("GENODE51EPT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51ERB() As String
            Get
                Return ResourceManager.GetString("GENODE51ERB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51FEL() As String
            Get
                Return ResourceManager.GetString("GENODE51FEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51FGH() As String
            Get
                Return ResourceManager.GetString("GENODE51FGH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51FHC() As String
            Get
                Return ResourceManager.GetString("GENODE51FHC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51FHO() As String
            Get
                Return ResourceManager.GetString("GENODE51FHO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51FUL() As String
            Get
                Return ResourceManager.GetString("GENODE51FUL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51GAA() As String
            Get
                Return ResourceManager.GetString("GENODE51GAA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51GEL() As String
            Get
                Return ResourceManager.GetString("GENODE51GEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51GIN() As String
            Get
                Return ResourceManager.GetString("GENODE51GIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51GRC() As String
            Get
                Return ResourceManager.GetString("GENODE51GRC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51GRI() As String
            Get
                Return ResourceManager.GetString("GENODE51GRI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51GRM() As String
            Get
                Return ResourceManager.GetString("GENODE51GRM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51GWB() As String
            Get
                Return ResourceManager.GetString("GENODE51GWB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51HAM() As String
            Get
                Return ResourceManager.GetString("GENODE51HAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51HDS() As String
            Get
                Return ResourceManager.GetString("GENODE51HDS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51HER() As String
            Get
                Return ResourceManager.GetString("GENODE51HER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51HHE() As String
            Get
                Return ResourceManager.GetString("GENODE51HHE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51HSH() As String
            Get
                Return ResourceManager.GetString("GENODE51HSH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51HUT() As String
            Get
                Return ResourceManager.GetString("GENODE51HUT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51IDO() As String
            Get
                Return ResourceManager.GetString("GENODE51IDO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51KBH() As String
            Get
                Return ResourceManager.GetString("GENODE51KBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51KEL() As String
            Get
                Return ResourceManager.GetString("GENODE51KEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51KIF() As String
            Get
                Return ResourceManager.GetString("GENODE51KIF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51KOB() As String
            Get
                Return ResourceManager.GetString("GENODE51KOB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51KRE() As String
            Get
                Return ResourceManager.GetString("GENODE51KRE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51KS1() As String
            Get
                Return ResourceManager.GetString("GENODE51KS1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51LB1() As String
            Get
                Return ResourceManager.GetString("GENODE51LB1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51LDD() As String
            Get
                Return ResourceManager.GetString("GENODE51LDD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51LEB() As String
            Get
                Return ResourceManager.GetString("GENODE51LEB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51LIM() As String
            Get
                Return ResourceManager.GetString("GENODE51LIM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51LOS() As String
            Get
                Return ResourceManager.GetString("GENODE51LOS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51MBT() As String
            Get
                Return ResourceManager.GetString("GENODE51MBT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51MIC() As String
            Get
                Return ResourceManager.GetString("GENODE51MIC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51MON() As String
            Get
                Return ResourceManager.GetString("GENODE51MON", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51MWA() As String
            Get
                Return ResourceManager.GetString("GENODE51MWA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51MZ2() As String
            Get
                Return ResourceManager.GetString("GENODE51MZ2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51MZ4() As String
            Get
                Return ResourceManager.GetString("GENODE51MZ4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51MZ6() As String
            Get
                Return ResourceManager.GetString("GENODE51MZ6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51NIH() As String
            Get
                Return ResourceManager.GetString("GENODE51NIH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51NIS() As String
            Get
                Return ResourceManager.GetString("GENODE51NIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51NOH() As String
            Get
                Return ResourceManager.GetString("GENODE51NOH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51NWA() As String
            Get
                Return ResourceManager.GetString("GENODE51NWA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51OBH() As String
            Get
                Return ResourceManager.GetString("GENODE51OBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51OBM() As String
            Get
                Return ResourceManager.GetString("GENODE51OBM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51OBU() As String
            Get
                Return ResourceManager.GetString("GENODE51OBU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51OF1() As String
            Get
                Return ResourceManager.GetString("GENODE51OF1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51OF2() As String
            Get
                Return ResourceManager.GetString("GENODE51OF2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51RBU() As String
            Get
                Return ResourceManager.GetString("GENODE51RBU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51REI() As String
            Get
                Return ResourceManager.GetString("GENODE51REI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51REW() As String
            Get
                Return ResourceManager.GetString("GENODE51REW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51RGG() As String
            Get
                Return ResourceManager.GetString("GENODE51RGG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51RUS() As String
            Get
                Return ResourceManager.GetString("GENODE51RUS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SB2() As String
            Get
                Return ResourceManager.GetString("GENODE51SB2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SBH() As String
            Get
                Return ResourceManager.GetString("GENODE51SBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SEL() As String
            Get
                Return ResourceManager.GetString("GENODE51SEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SHM() As String
            Get
                Return ResourceManager.GetString("GENODE51SHM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SLF() As String
            Get
                Return ResourceManager.GetString("GENODE51SLF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SLS() As String
            Get
                Return ResourceManager.GetString("GENODE51SLS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SLU() As String
            Get
                Return ResourceManager.GetString("GENODE51SLU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51SWB() As String
            Get
                Return ResourceManager.GetString("GENODE51SWB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51UBH() As String
            Get
                Return ResourceManager.GetString("GENODE51UBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51ULR() As String
            Get
                Return ResourceManager.GetString("GENODE51ULR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51USI() As String
            Get
                Return ResourceManager.GetString("GENODE51USI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51WBH() As String
            Get
                Return ResourceManager.GetString("GENODE51WBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51WBO() As String
            Get
                Return ResourceManager.GetString("GENODE51WBO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51WEM() As String
            Get
                Return ResourceManager.GetString("GENODE51WEM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51WEN() As String
            Get
                Return ResourceManager.GetString("GENODE51WEN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51WGH() As String
            Get
                Return ResourceManager.GetString("GENODE51WGH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51WW1() As String
            Get
                Return ResourceManager.GetString("GENODE51WW1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51WWI() As String
            Get
                Return ResourceManager.GetString("GENODE51WWI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE55XXX() As String
            Get
                Return ResourceManager.GetString("GENODE55XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ACH() As String
            Get
                Return ResourceManager.GetString("GENODE61ACH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ALB() As String
            Get
                Return ResourceManager.GetString("GENODE61ALB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ALR() As String
            Get
                Return ResourceManager.GetString("GENODE61ALR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61APP() As String
            Get
                Return ResourceManager.GetString("GENODE61APP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61AZY() As String
            Get
                Return ResourceManager.GetString("GENODE61AZY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61BBB() As String
            Get
                Return ResourceManager.GetString("GENODE61BBB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61BHL() As String
            Get
                Return ResourceManager.GetString("GENODE61BHL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61BHT() As String
            Get
                Return ResourceManager.GetString("GENODE61BHT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61BSK() As String
            Get
                Return ResourceManager.GetString("GENODE61BSK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61BTT() As String
            Get
                Return ResourceManager.GetString("GENODE61BTT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61BUC() As String
            Get
                Return ResourceManager.GetString("GENODE61BUC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61BZA() As String
            Get
                Return ResourceManager.GetString("GENODE61BZA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61DAC() As String
            Get
                Return ResourceManager.GetString("GENODE61DAC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61DAH() As String
            Get
                Return ResourceManager.GetString("GENODE61DAH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61DEN() As String
            Get
                Return ResourceManager.GetString("GENODE61DEN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61DET() As String
            Get
                Return ResourceManager.GetString("GENODE61DET", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61DUR() As String
            Get
                Return ResourceManager.GetString("GENODE61DUR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61DUW() As String
            Get
                Return ResourceManager.GetString("GENODE61DUW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61EDH() As String
            Get
                Return ResourceManager.GetString("GENODE61EDH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61EGG() As String
            Get
                Return ResourceManager.GetString("GENODE61EGG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ELZ() As String
            Get
                Return ResourceManager.GetString("GENODE61ELZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61EMM() As String
            Get
                Return ResourceManager.GetString("GENODE61EMM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ERS() As String
            Get
                Return ResourceManager.GetString("GENODE61ERS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ETT() As String
            Get
                Return ResourceManager.GetString("GENODE61ETT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61FHR() As String
            Get
                Return ResourceManager.GetString("GENODE61FHR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61FR1() As String
            Get
                Return ResourceManager.GetString("GENODE61FR1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61FSH() As String
            Get
                Return ResourceManager.GetString("GENODE61FSH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61GLM() As String
            Get
                Return ResourceManager.GetString("GENODE61GLM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61GUN() As String
            Get
                Return ResourceManager.GetString("GENODE61GUN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61HAG() As String
            Get
                Return ResourceManager.GetString("GENODE61HAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61HD1() As String
            Get
                Return ResourceManager.GetString("GENODE61HD1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61HD3() As String
            Get
                Return ResourceManager.GetString("GENODE61HD3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61HXH() As String
            Get
                Return ResourceManager.GetString("GENODE61HXH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61IFF() As String
            Get
                Return ResourceManager.GetString("GENODE61IFF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61IHR() As String
            Get
                Return ResourceManager.GetString("GENODE61IHR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KA1() As String
            Get
                Return ResourceManager.GetString("GENODE61KA1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KA3() As String
            Get
                Return ResourceManager.GetString("GENODE61KA3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KBR() As String
            Get
                Return ResourceManager.GetString("GENODE61KBR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KBS() As String
            Get
                Return ResourceManager.GetString("GENODE61KBS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KIR() As String
            Get
                Return ResourceManager.GetString("GENODE61KIR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KL1() As String
            Get
                Return ResourceManager.GetString("GENODE61KL1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KTH() As String
            Get
                Return ResourceManager.GetString("GENODE61KTH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61KZT() As String
            Get
                Return ResourceManager.GetString("GENODE61KZT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61LAH() As String
            Get
                Return ResourceManager.GetString("GENODE61LAH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61LAN() As String
            Get
                Return ResourceManager.GetString("GENODE61LAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61LBS() As String
            Get
                Return ResourceManager.GetString("GENODE61LBS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61LEK() As String
            Get
                Return ResourceManager.GetString("GENODE61LEK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61LMB() As String
            Get
                Return ResourceManager.GetString("GENODE61LMB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61LRO() As String
            Get
                Return ResourceManager.GetString("GENODE61LRO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61MA2() As String
            Get
                Return ResourceManager.GetString("GENODE61MA2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61MA3() As String
            Get
                Return ResourceManager.GetString("GENODE61MA3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61MES() As String
            Get
                Return ResourceManager.GetString("GENODE61MES", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61MHL() As String
            Get
                Return ResourceManager.GetString("GENODE61MHL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61MOS() As String
            Get
                Return ResourceManager.GetString("GENODE61MOS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61NBT() As String
            Get
                Return ResourceManager.GetString("GENODE61NBT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61NEU() As String
            Get
                Return ResourceManager.GetString("GENODE61NEU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61NFO() As String
            Get
                Return ResourceManager.GetString("GENODE61NFO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61NGD() As String
            Get
                Return ResourceManager.GetString("GENODE61NGD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61OB1() As String
            Get
                Return ResourceManager.GetString("GENODE61OB1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61OG1() As String
            Get
                Return ResourceManager.GetString("GENODE61OG1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ORH() As String
            Get
                Return ResourceManager.GetString("GENODE61ORH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61PFD() As String
            Get
                Return ResourceManager.GetString("GENODE61PFD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61RAD() As String
            Get
                Return ResourceManager.GetString("GENODE61RAD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61RH2() As String
            Get
                Return ResourceManager.GetString("GENODE61RH2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61RNG() As String
            Get
                Return ResourceManager.GetString("GENODE61RNG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61ROA() As String
            Get
                Return ResourceManager.GetString("GENODE61ROA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61SIN() As String
            Get
                Return ResourceManager.GetString("GENODE61SIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61SPE() As String
            Get
                Return ResourceManager.GetString("GENODE61SPE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61SPF() As String
            Get
                Return ResourceManager.GetString("GENODE61SPF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61SSH() As String
            Get
                Return ResourceManager.GetString("GENODE61SSH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61STF() As String
            Get
                Return ResourceManager.GetString("GENODE61STF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61SUW() As String
            Get
                Return ResourceManager.GetString("GENODE61SUW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61TRI() As String
            Get
                Return ResourceManager.GetString("GENODE61TRI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61UBE() As String
            Get
                Return ResourceManager.GetString("GENODE61UBE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61VOK() As String
            Get
                Return ResourceManager.GetString("GENODE61VOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61VS1() As String
            Get
                Return ResourceManager.GetString("GENODE61VS1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WGA() As String
            Get
                Return ResourceManager.GetString("GENODE61WGA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WIB() As String
            Get
                Return ResourceManager.GetString("GENODE61WIB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WIE() As String
            Get
                Return ResourceManager.GetString("GENODE61WIE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WIR() As String
            Get
                Return ResourceManager.GetString("GENODE61WIR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WNM() As String
            Get
                Return ResourceManager.GetString("GENODE61WNM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WO1() As String
            Get
                Return ResourceManager.GetString("GENODE61WO1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WT1() As String
            Get
                Return ResourceManager.GetString("GENODE61WT1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WTH() As String
            Get
                Return ResourceManager.GetString("GENODE61WTH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WUT() As String
            Get
                Return ResourceManager.GetString("GENODE61WUT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE61WYH() As String
            Get
                Return ResourceManager.GetString("GENODE61WYH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE6KXXX() As String
            Get
                Return ResourceManager.GetString("GENODE6KXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1AAC() As String
            Get
                Return ResourceManager.GetString("GENODED1AAC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1AAS() As String
            Get
                Return ResourceManager.GetString("GENODED1AAS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1AEG() As String
            Get
                Return ResourceManager.GetString("GENODED1AEG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1AEZ() As String
            Get
                Return ResourceManager.GetString("GENODED1AEZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1AHO() As String
            Get
                Return ResourceManager.GetString("GENODED1AHO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1ALD() As String
            Get
                Return ResourceManager.GetString("GENODED1ALD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1ASN() As String
            Get
                Return ResourceManager.GetString("GENODED1ASN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BBE() As String
            Get
                Return ResourceManager.GetString("GENODED1BBE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BGL() As String
            Get
                Return ResourceManager.GetString("GENODED1BGL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BIT() As String
            Get
                Return ResourceManager.GetString("GENODED1BIT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BNA() As String
            Get
                Return ResourceManager.GetString("GENODED1BNA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BPU() As String
            Get
                Return ResourceManager.GetString("GENODED1BPU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BRH() As String
            Get
                Return ResourceManager.GetString("GENODED1BRH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BRL() As String
            Get
                Return ResourceManager.GetString("GENODED1BRL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1BRS() As String
            Get
                Return ResourceManager.GetString("GENODED1BRS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1CGN() As String
            Get
                Return ResourceManager.GetString("GENODED1CGN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1CVW() As String
            Get
                Return ResourceManager.GetString("GENODED1CVW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1DHK() As String
            Get
                Return ResourceManager.GetString("GENODED1DHK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1DKD() As String
            Get
                Return ResourceManager.GetString("GENODED1DKD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1DLK() As String
            Get
                Return ResourceManager.GetString("GENODED1DLK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1DNE() As String
            Get
                Return ResourceManager.GetString("GENODED1DNE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1DUE() As String
            Get
                Return ResourceManager.GetString("GENODED1DUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1EGY() As String
            Get
                Return ResourceManager.GetString("GENODED1EGY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1EHE() As String
            Get
                Return ResourceManager.GetString("GENODED1EHE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1EMR() As String
            Get
                Return ResourceManager.GetString("GENODED1EMR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1ERE() As String
            Get
                Return ResourceManager.GetString("GENODED1ERE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1ERF() As String
            Get
                Return ResourceManager.GetString("GENODED1ERF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1EVB() As String
            Get
                Return ResourceManager.GetString("GENODED1EVB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1FHH() As String
            Get
                Return ResourceManager.GetString("GENODED1FHH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1FIN() As String
            Get
                Return ResourceManager.GetString("GENODED1FIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1FKH() As String
            Get
                Return ResourceManager.GetString("GENODED1FKH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1GBM() As String
            Get
                Return ResourceManager.GetString("GENODED1GBM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1GBS() As String
            Get
                Return ResourceManager.GetString("GENODED1GBS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1GDL() As String
            Get
                Return ResourceManager.GetString("GENODED1GDL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1GKK() As String
            Get
                Return ResourceManager.GetString("GENODED1GKK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1GLK() As String
            Get
                Return ResourceManager.GetString("GENODED1GLK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1GRB() As String
            Get
                Return ResourceManager.GetString("GENODED1GRB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1GRO() As String
            Get
                Return ResourceManager.GetString("GENODED1GRO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HAW() As String
            Get
                Return ResourceManager.GetString("GENODED1HAW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HBO() As String
            Get
                Return ResourceManager.GetString("GENODED1HBO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HCK() As String
            Get
                Return ResourceManager.GetString("GENODED1HCK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HMB() As String
            Get
                Return ResourceManager.GetString("GENODED1HMB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HNB() As String
            Get
                Return ResourceManager.GetString("GENODED1HNB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HRB() As String
            Get
                Return ResourceManager.GetString("GENODED1HRB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HTK() As String
            Get
                Return ResourceManager.GetString("GENODED1HTK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1HWM() As String
            Get
                Return ResourceManager.GetString("GENODED1HWM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1IMM() As String
            Get
                Return ResourceManager.GetString("GENODED1IMM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1IRR() As String
            Get
                Return ResourceManager.GetString("GENODED1IRR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1JUK() As String
            Get
                Return ResourceManager.GetString("GENODED1JUK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KAA() As String
            Get
                Return ResourceManager.GetString("GENODED1KAA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KAI() As String
            Get
                Return ResourceManager.GetString("GENODED1KAI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KBN() As String
            Get
                Return ResourceManager.GetString("GENODED1KBN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KDB() As String
            Get
                Return ResourceManager.GetString("GENODED1KDB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KDD() As String
            Get
                Return ResourceManager.GetString("GENODED1KDD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KDM() As String
            Get
                Return ResourceManager.GetString("GENODED1KDM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KEH() As String
            Get
                Return ResourceManager.GetString("GENODED1KEH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KHK() As String
            Get
                Return ResourceManager.GetString("GENODED1KHK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KHO() As String
            Get
                Return ResourceManager.GetString("GENODED1KHO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KLL() As String
            Get
                Return ResourceManager.GetString("GENODED1KLL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KMP() As String
            Get
                Return ResourceManager.GetString("GENODED1KMP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KNL() As String
            Get
                Return ResourceManager.GetString("GENODED1KNL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1KSL() As String
            Get
                Return ResourceManager.GetString("GENODED1KSL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1LOE() As String
            Get
                Return ResourceManager.GetString("GENODED1LOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1LUH() As String
            Get
                Return ResourceManager.GetString("GENODED1LUH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MBA() As String
            Get
                Return ResourceManager.GetString("GENODED1MBA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MBU() As String
            Get
                Return ResourceManager.GetString("GENODED1MBU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MKA() As String
            Get
                Return ResourceManager.GetString("GENODED1MKA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MLW() As String
            Get
                Return ResourceManager.GetString("GENODED1MLW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MNH() As String
            Get
                Return ResourceManager.GetString("GENODED1MNH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MOK() As String
            Get
                Return ResourceManager.GetString("GENODED1MOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MPO() As String
            Get
                Return ResourceManager.GetString("GENODED1MPO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MRB() As String
            Get
                Return ResourceManager.GetString("GENODED1MRB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1MRW() As String
            Get
                Return ResourceManager.GetString("GENODED1MRW", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
