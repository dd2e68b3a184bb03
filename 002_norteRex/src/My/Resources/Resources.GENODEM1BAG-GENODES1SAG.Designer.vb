Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property GENODEM1BAG() As String
            Get
                Return ResourceManager.GetString("GENODEM1BAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BAU() As String
            Get
                Return ResourceManager.GetString("GENODEM1BAU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BB1() As String
            Get
                Return ResourceManager.GetString("GENODEM1BB1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BEK() As String
            Get
                Return ResourceManager.GetString("GENODEM1BEK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BFG() As String
            Get
                Return ResourceManager.GetString("GENODEM1BFG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BIE() As String
            Get
                Return ResourceManager.GetString("GENODEM1BIE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BKC() As String
            Get
                Return ResourceManager.GetString("GENODEM1BKC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BO1() As String
            Get
                Return ResourceManager.GetString("GENODEM1BO1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BOB() As String
            Get
                Return ResourceManager.GetString("GENODEM1BOB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BOC() As String
            Get
                Return ResourceManager.GetString("GENODEM1BOC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BOG() As String
            Get
                Return ResourceManager.GetString("GENODEM1BOG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BOH() As String
            Get
                Return ResourceManager.GetString("GENODEM1BOH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BOT() As String
            Get
                Return ResourceManager.GetString("GENODEM1BOT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BRI() As String
            Get
                Return ResourceManager.GetString("GENODEM1BRI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BSU() As String
            Get
                Return ResourceManager.GetString("GENODEM1BSU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BTH() As String
            Get
                Return ResourceManager.GetString("GENODEM1BTH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BUL() As String
            Get
                Return ResourceManager.GetString("GENODEM1BUL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1BUS() As String
            Get
                Return ResourceManager.GetString("GENODEM1BUS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1CAN() As String
            Get
                Return ResourceManager.GetString("GENODEM1CAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1CLL() As String
            Get
                Return ResourceManager.GetString("GENODEM1CLL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1CND() As String
            Get
                Return ResourceManager.GetString("GENODEM1CND", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1CNO() As String
            Get
                Return ResourceManager.GetString("GENODEM1CNO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1DKM() As String
            Get
                Return ResourceManager.GetString("GENODEM1DKM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1DLB() As String
            Get
                Return ResourceManager.GetString("GENODEM1DLB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1DLR() As String
            Get
                Return ResourceManager.GetString("GENODEM1DLR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1DNW() As String
            Get
                Return ResourceManager.GetString("GENODEM1DNW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1DOR() As String
            Get
                Return ResourceManager.GetString("GENODEM1DOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1DST() As String
            Get
                Return ResourceManager.GetString("GENODEM1DST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1DWU() As String
            Get
                Return ResourceManager.GetString("GENODEM1DWU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1EOW() As String
            Get
                Return ResourceManager.GetString("GENODEM1EOW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1EPW() As String
            Get
                Return ResourceManager.GetString("GENODEM1EPW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1ERR() As String
            Get
                Return ResourceManager.GetString("GENODEM1ERR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1EWB() As String
            Get
                Return ResourceManager.GetString("GENODEM1EWB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1FRF() As String
            Get
                Return ResourceManager.GetString("GENODEM1FRF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GBE() As String
            Get
                Return ResourceManager.GetString("GENODEM1GBE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GBU() As String
            Get
                Return ResourceManager.GetString("GENODEM1GBU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GE1() As String
            Get
                Return ResourceManager.GetString("GENODEM1GE1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GLG() As String
            Get
                Return ResourceManager.GetString("GENODEM1GLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GLS() As String
            Get
                Return ResourceManager.GetString("GENODEM1GLS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GRN() As String
            Get
                Return ResourceManager.GetString("GENODEM1GRN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GRV() As String
            Get
                Return ResourceManager.GetString("GENODEM1GRV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1GTL() As String
            Get
                Return ResourceManager.GetString("GENODEM1GTL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HBH() As String
            Get
                Return ResourceManager.GetString("GENODEM1HBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HEI() As String
            Get
                Return ResourceManager.GetString("GENODEM1HEI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HFV() As String
            Get
                Return ResourceManager.GetString("GENODEM1HFV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HGN() As String
            Get
                Return ResourceManager.GetString("GENODEM1HGN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HLH() As String
            Get
                Return ResourceManager.GetString("GENODEM1HLH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HLT() As String
            Get
                Return ResourceManager.GetString("GENODEM1HLT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HLW() As String
            Get
                Return ResourceManager.GetString("GENODEM1HLW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HOE() As String
            Get
                Return ResourceManager.GetString("GENODEM1HOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HRL() As String
            Get
                Return ResourceManager.GetString("GENODEM1HRL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HUL() As String
            Get
                Return ResourceManager.GetString("GENODEM1HUL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1HWI() As String
            Get
                Return ResourceManager.GetString("GENODEM1HWI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1IBB() As String
            Get
                Return ResourceManager.GetString("GENODEM1IBB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1KIE() As String
            Get
                Return ResourceManager.GetString("GENODEM1KIE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1KIH() As String
            Get
                Return ResourceManager.GetString("GENODEM1KIH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1KWK() As String
            Get
                Return ResourceManager.GetString("GENODEM1KWK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LAE() As String
            Get
                Return ResourceManager.GetString("GENODEM1LAE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LBH() As String
            Get
                Return ResourceManager.GetString("GENODEM1LBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LHA() As String
            Get
                Return ResourceManager.GetString("GENODEM1LHA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LHN() As String
            Get
                Return ResourceManager.GetString("GENODEM1LHN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LLE() As String
            Get
                Return ResourceManager.GetString("GENODEM1LLE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LPS() As String
            Get
                Return ResourceManager.GetString("GENODEM1LPS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LSP() As String
            Get
                Return ResourceManager.GetString("GENODEM1LSP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1LUB() As String
            Get
                Return ResourceManager.GetString("GENODEM1LUB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MAB() As String
            Get
                Return ResourceManager.GetString("GENODEM1MAB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MAS() As String
            Get
                Return ResourceManager.GetString("GENODEM1MAS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MDB() As String
            Get
                Return ResourceManager.GetString("GENODEM1MDB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MEN() As String
            Get
                Return ResourceManager.GetString("GENODEM1MEN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MFD() As String
            Get
                Return ResourceManager.GetString("GENODEM1MFD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MND() As String
            Get
                Return ResourceManager.GetString("GENODEM1MND", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MOM() As String
            Get
                Return ResourceManager.GetString("GENODEM1MOM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MPW() As String
            Get
                Return ResourceManager.GetString("GENODEM1MPW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MRL() As String
            Get
                Return ResourceManager.GetString("GENODEM1MRL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1MSC() As String
            Get
                Return ResourceManager.GetString("GENODEM1MSC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1NEH() As String
            Get
                Return ResourceManager.GetString("GENODEM1NEH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1NRD() As String
            Get
                Return ResourceManager.GetString("GENODEM1NRD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1OEN() As String
            Get
                Return ResourceManager.GetString("GENODEM1OEN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1OLB() As String
            Get
                Return ResourceManager.GetString("GENODEM1OLB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1OLP() As String
            Get
                Return ResourceManager.GetString("GENODEM1OLP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1OTR() As String
            Get
                Return ResourceManager.GetString("GENODEM1OTR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1RAE() As String
            Get
                Return ResourceManager.GetString("GENODEM1RAE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1RET() As String
            Get
                Return ResourceManager.GetString("GENODEM1RET", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1RHD() As String
            Get
                Return ResourceManager.GetString("GENODEM1RHD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1RKN() As String
            Get
                Return ResourceManager.GetString("GENODEM1RKN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1RNE() As String
            Get
                Return ResourceManager.GetString("GENODEM1RNE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SAE() As String
            Get
                Return ResourceManager.GetString("GENODEM1SAE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SCN() As String
            Get
                Return ResourceManager.GetString("GENODEM1SCN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SDN() As String
            Get
                Return ResourceManager.GetString("GENODEM1SDN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SEE() As String
            Get
                Return ResourceManager.GetString("GENODEM1SEE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SEM() As String
            Get
                Return ResourceManager.GetString("GENODEM1SEM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SGE() As String
            Get
                Return ResourceManager.GetString("GENODEM1SGE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SHS() As String
            Get
                Return ResourceManager.GetString("GENODEM1SHS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SLN() As String
            Get
                Return ResourceManager.GetString("GENODEM1SLN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SMA() As String
            Get
                Return ResourceManager.GetString("GENODEM1SMA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SMB() As String
            Get
                Return ResourceManager.GetString("GENODEM1SMB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SNA() As String
            Get
                Return ResourceManager.GetString("GENODEM1SNA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SNS() As String
            Get
                Return ResourceManager.GetString("GENODEM1SNS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SOE() As String
            Get
                Return ResourceManager.GetString("GENODEM1SOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SPO() As String
            Get
                Return ResourceManager.GetString("GENODEM1SPO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1SRL() As String
            Get
                Return ResourceManager.GetString("GENODEM1SRL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1STM() As String
            Get
                Return ResourceManager.GetString("GENODEM1STM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1STR() As String
            Get
                Return ResourceManager.GetString("GENODEM1STR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1VMD() As String
            Get
                Return ResourceManager.GetString("GENODEM1VMD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WAH() As String
            Get
                Return ResourceManager.GetString("GENODEM1WAH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WBG() As String
            Get
                Return ResourceManager.GetString("GENODEM1WBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WDD() As String
            Get
                Return ResourceManager.GetString("GENODEM1WDD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WDE() As String
            Get
                Return ResourceManager.GetString("GENODEM1WDE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WKP() As String
            Get
                Return ResourceManager.GetString("GENODEM1WKP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WLM() As String
            Get
                Return ResourceManager.GetString("GENODEM1WLM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WLW() As String
            Get
                Return ResourceManager.GetString("GENODEM1WLW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WNH() As String
            Get
                Return ResourceManager.GetString("GENODEM1WNH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WRU() As String
            Get
                Return ResourceManager.GetString("GENODEM1WRU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WST() As String
            Get
                Return ResourceManager.GetString("GENODEM1WST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEM1WTN() As String
            Get
                Return ResourceManager.GetString("GENODEM1WTN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEMSXXX() As String
            Get
                Return ResourceManager.GetString("GENODEMSXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1AAV() As String
            Get
                Return ResourceManager.GetString("GENODES1AAV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ABR() As String
            Get
                Return ResourceManager.GetString("GENODES1ABR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1AID() As String
            Get
                Return ResourceManager.GetString("GENODES1AID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1AMM() As String
            Get
                Return ResourceManager.GetString("GENODES1AMM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1AMT() As String
            Get
                Return ResourceManager.GetString("GENODES1AMT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1AUL() As String
            Get
                Return ResourceManager.GetString("GENODES1AUL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BAI() As String
            Get
                Return ResourceManager.GetString("GENODES1BAI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BAL() As String
            Get
                Return ResourceManager.GetString("GENODES1BAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BBF() As String
            Get
                Return ResourceManager.GetString("GENODES1BBF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BBO() As String
            Get
                Return ResourceManager.GetString("GENODES1BBO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BBV() As String
            Get
                Return ResourceManager.GetString("GENODES1BBV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BGH() As String
            Get
                Return ResourceManager.GetString("GENODES1BGH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BHB() As String
            Get
                Return ResourceManager.GetString("GENODES1BHB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BIA() As String
            Get
                Return ResourceManager.GetString("GENODES1BIA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BLA() As String
            Get
                Return ResourceManager.GetString("GENODES1BLA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BOE() As String
            Get
                Return ResourceManager.GetString("GENODES1BOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BPF() As String
            Get
                Return ResourceManager.GetString("GENODES1BPF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BRZ() As String
            Get
                Return ResourceManager.GetString("GENODES1BRZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1BWB() As String
            Get
                Return ResourceManager.GetString("GENODES1BWB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1CRV() As String
            Get
                Return ResourceManager.GetString("GENODES1CRV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1DBE() As String
            Get
                Return ResourceManager.GetString("GENODES1DBE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1DEA() As String
            Get
                Return ResourceManager.GetString("GENODES1DEA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1DEH() As String
            Get
                Return ResourceManager.GetString("GENODES1DEH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1DGG() As String
            Get
                Return ResourceManager.GetString("GENODES1DGG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1DHB() As String
            Get
                Return ResourceManager.GetString("GENODES1DHB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1DMS() As String
            Get
                Return ResourceManager.GetString("GENODES1DMS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1EBI() As String
            Get
                Return ResourceManager.GetString("GENODES1EBI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ECH() As String
            Get
                Return ResourceManager.GetString("GENODES1ECH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1EGL() As String
            Get
                Return ResourceManager.GetString("GENODES1EGL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1EHB() As String
            Get
                Return ResourceManager.GetString("GENODES1EHB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1EHI() As String
            Get
                Return ResourceManager.GetString("GENODES1EHI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1EHN() As String
            Get
                Return ResourceManager.GetString("GENODES1EHN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1EHZ() As String
            Get
                Return ResourceManager.GetString("GENODES1EHZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ELL() As String
            Get
                Return ResourceManager.GetString("GENODES1ELL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ERL() As String
            Get
                Return ResourceManager.GetString("GENODES1ERL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ERM() As String
            Get
                Return ResourceManager.GetString("GENODES1ERM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ERO() As String
            Get
                Return ResourceManager.GetString("GENODES1ERO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ESS() As String
            Get
                Return ResourceManager.GetString("GENODES1ESS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1FAN() As String
            Get
                Return ResourceManager.GetString("GENODES1FAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1FBB() As String
            Get
                Return ResourceManager.GetString("GENODES1FBB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1FDS() As String
            Get
                Return ResourceManager.GetString("GENODES1FDS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1FED() As String
            Get
                Return ResourceManager.GetString("GENODES1FED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1GEI() As String
            Get
                Return ResourceManager.GetString("GENODES1GEI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1GHB() As String
            Get
                Return ResourceManager.GetString("GENODES1GHB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1GMB() As String
            Get
                Return ResourceManager.GetString("GENODES1GMB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1GWS() As String
            Get
                Return ResourceManager.GetString("GENODES1GWS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1HAR() As String
            Get
                Return ResourceManager.GetString("GENODES1HAR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1HBM() As String
            Get
                Return ResourceManager.GetString("GENODES1HBM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1HDH() As String
            Get
                Return ResourceManager.GetString("GENODES1HDH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1HEU() As String
            Get
                Return ResourceManager.GetString("GENODES1HEU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1HHB() As String
            Get
                Return ResourceManager.GetString("GENODES1HHB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1HON() As String
            Get
                Return ResourceManager.GetString("GENODES1HON", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1HOR() As String
            Get
                Return ResourceManager.GetString("GENODES1HOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1IBR() As String
            Get
                Return ResourceManager.GetString("GENODES1IBR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1KIB() As String
            Get
                Return ResourceManager.GetString("GENODES1KIB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1KOR() As String
            Get
                Return ResourceManager.GetString("GENODES1KOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1KRN() As String
            Get
                Return ResourceManager.GetString("GENODES1KRN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1LAI() As String
            Get
                Return ResourceManager.GetString("GENODES1LAI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1LBG() As String
            Get
                Return ResourceManager.GetString("GENODES1LBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1LBK() As String
            Get
                Return ResourceManager.GetString("GENODES1LBK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1LEO() As String
            Get
                Return ResourceManager.GetString("GENODES1LEO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1LEU() As String
            Get
                Return ResourceManager.GetString("GENODES1LEU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1LOC() As String
            Get
                Return ResourceManager.GetString("GENODES1LOC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MAG() As String
            Get
                Return ResourceManager.GetString("GENODES1MAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MBI() As String
            Get
                Return ResourceManager.GetString("GENODES1MBI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MCH() As String
            Get
                Return ResourceManager.GetString("GENODES1MCH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MDH() As String
            Get
                Return ResourceManager.GetString("GENODES1MDH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MEH() As String
            Get
                Return ResourceManager.GetString("GENODES1MEH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MMO() As String
            Get
                Return ResourceManager.GetString("GENODES1MMO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MTZ() As String
            Get
                Return ResourceManager.GetString("GENODES1MTZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1MUN() As String
            Get
                Return ResourceManager.GetString("GENODES1MUN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1NAG() As String
            Get
                Return ResourceManager.GetString("GENODES1NAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1NHB() As String
            Get
                Return ResourceManager.GetString("GENODES1NHB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1NUE() As String
            Get
                Return ResourceManager.GetString("GENODES1NUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1NUF() As String
            Get
                Return ResourceManager.GetString("GENODES1NUF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1OED() As String
            Get
                Return ResourceManager.GetString("GENODES1OED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ONS() As String
            Get
                Return ResourceManager.GetString("GENODES1ONS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1OTE() As String
            Get
                Return ResourceManager.GetString("GENODES1OTE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1OTT() As String
            Get
                Return ResourceManager.GetString("GENODES1OTT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1PGW() As String
            Get
                Return ResourceManager.GetString("GENODES1PGW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1PLE() As String
            Get
                Return ResourceManager.GetString("GENODES1PLE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RBA() As String
            Get
                Return ResourceManager.GetString("GENODES1RBA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RBS() As String
            Get
                Return ResourceManager.GetString("GENODES1RBS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RCW() As String
            Get
                Return ResourceManager.GetString("GENODES1RCW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RDH() As String
            Get
                Return ResourceManager.GetString("GENODES1RDH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RDI() As String
            Get
                Return ResourceManager.GetString("GENODES1RDI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1REH() As String
            Get
                Return ResourceManager.GetString("GENODES1REH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1REM() As String
            Get
                Return ResourceManager.GetString("GENODES1REM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RFS() As String
            Get
                Return ResourceManager.GetString("GENODES1RFS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RGF() As String
            Get
                Return ResourceManager.GetString("GENODES1RGF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RGR() As String
            Get
                Return ResourceManager.GetString("GENODES1RGR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RHB() As String
            Get
                Return ResourceManager.GetString("GENODES1RHB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RHK() As String
            Get
                Return ResourceManager.GetString("GENODES1RHK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RIH() As String
            Get
                Return ResourceManager.GetString("GENODES1RIH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RIN() As String
            Get
                Return ResourceManager.GetString("GENODES1RIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RKH() As String
            Get
                Return ResourceManager.GetString("GENODES1RKH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RMA() As String
            Get
                Return ResourceManager.GetString("GENODES1RMA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RMH() As String
            Get
                Return ResourceManager.GetString("GENODES1RMH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RML() As String
            Get
                Return ResourceManager.GetString("GENODES1RML", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RMO() As String
            Get
                Return ResourceManager.GetString("GENODES1RMO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RNS() As String
            Get
                Return ResourceManager.GetString("GENODES1RNS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ROF() As String
            Get
                Return ResourceManager.GetString("GENODES1ROF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ROG() As String
            Get
                Return ResourceManager.GetString("GENODES1ROG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1ROW() As String
            Get
                Return ResourceManager.GetString("GENODES1ROW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RRE() As String
            Get
                Return ResourceManager.GetString("GENODES1RRE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RRG() As String
            Get
                Return ResourceManager.GetString("GENODES1RRG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RRI() As String
            Get
                Return ResourceManager.GetString("GENODES1RRI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RRV() As String
            Get
                Return ResourceManager.GetString("GENODES1RRV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RSF() As String
            Get
                Return ResourceManager.GetString("GENODES1RSF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RUW() As String
            Get
                Return ResourceManager.GetString("GENODES1RUW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RVA() As String
            Get
                Return ResourceManager.GetString("GENODES1RVA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RVG() As String
            Get
                Return ResourceManager.GetString("GENODES1RVG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RVS() As String
            Get
                Return ResourceManager.GetString("GENODES1RVS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RWA() As String
            Get
                Return ResourceManager.GetString("GENODES1RWA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RWN() As String
            Get
                Return ResourceManager.GetString("GENODES1RWN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1RWT() As String
            Get
                Return ResourceManager.GetString("GENODES1RWT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1SAA() As String
            Get
                Return ResourceManager.GetString("GENODES1SAA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODES1SAG() As String
            Get
                Return ResourceManager.GetString("GENODES1SAG", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
