Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property GENODEF1P10() As String
            Get
                Return ResourceManager.GetString("GENODEF1P10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P11() As String
            Get
                Return ResourceManager.GetString("GENODEF1P11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P12() As String
            Get
                Return ResourceManager.GetString("GENODEF1P12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P13() As String
            Get
                Return ResourceManager.GetString("GENODEF1P13", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P14() As String
            Get
                Return ResourceManager.GetString("GENODEF1P14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P15() As String
            Get
                Return ResourceManager.GetString("GENODEF1P15", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P17() As String
            Get
                Return ResourceManager.GetString("GENODEF1P17", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P18() As String
            Get
                Return ResourceManager.GetString("GENODEF1P18", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P19() As String
            Get
                Return ResourceManager.GetString("GENODEF1P19", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P20() As String
            Get
                Return ResourceManager.GetString("GENODEF1P20", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1P21() As String
            Get
                Return ResourceManager.GetString("GENODEF1P21", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PA1() As String
            Get
                Return ResourceManager.GetString("GENODEF1PA1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PAP() As String
            Get
                Return ResourceManager.GetString("GENODEF1PAP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PAR() As String
            Get
                Return ResourceManager.GetString("GENODEF1PAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PAT() As String
            Get
                Return ResourceManager.GetString("GENODEF1PAT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PBG() As String
            Get
                Return ResourceManager.GetString("GENODEF1PBG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PEI() As String
            Get
                Return ResourceManager.GetString("GENODEF1PEI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PER() As String
            Get
                Return ResourceManager.GetString("GENODEF1PER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PEV() As String
            Get
                Return ResourceManager.GetString("GENODEF1PEV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PFA() As String
            Get
                Return ResourceManager.GetString("GENODEF1PFA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PFF() As String
            Get
                Return ResourceManager.GetString("GENODEF1PFF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PFI() As String
            Get
                Return ResourceManager.GetString("GENODEF1PFI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PFK() As String
            Get
                Return ResourceManager.GetString("GENODEF1PFK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PIN() As String
            Get
                Return ResourceManager.GetString("GENODEF1PIN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PL1() As String
            Get
                Return ResourceManager.GetString("GENODEF1PL1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PN1() As String
            Get
                Return ResourceManager.GetString("GENODEF1PN1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1POC() As String
            Get
                Return ResourceManager.GetString("GENODEF1POC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PR2() As String
            Get
                Return ResourceManager.GetString("GENODEF1PR2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PRV() As String
            Get
                Return ResourceManager.GetString("GENODEF1PRV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PST() As String
            Get
                Return ResourceManager.GetString("GENODEF1PST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PZ1() As String
            Get
                Return ResourceManager.GetString("GENODEF1PZ1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1PZB() As String
            Get
                Return ResourceManager.GetString("GENODEF1PZB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1QLB() As String
            Get
                Return ResourceManager.GetString("GENODEF1QLB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1R01() As String
            Get
                Return ResourceManager.GetString("GENODEF1R01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1R02() As String
            Get
                Return ResourceManager.GetString("GENODEF1R02", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RAW() As String
            Get
                Return ResourceManager.GetString("GENODEF1RAW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RBL() As String
            Get
                Return ResourceManager.GetString("GENODEF1RBL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RDB() As String
            Get
                Return ResourceManager.GetString("GENODEF1RDB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1REF() As String
            Get
                Return ResourceManager.GetString("GENODEF1REF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RGB() As String
            Get
                Return ResourceManager.GetString("GENODEF1RGB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RGE() As String
            Get
                Return ResourceManager.GetString("GENODEF1RGE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RGS() As String
            Get
                Return ResourceManager.GetString("GENODEF1RGS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RHE() As String
            Get
                Return ResourceManager.GetString("GENODEF1RHE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RHP() As String
            Get
                Return ResourceManager.GetString("GENODEF1RHP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RHT() As String
            Get
                Return ResourceManager.GetString("GENODEF1RHT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RIE() As String
            Get
                Return ResourceManager.GetString("GENODEF1RIE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RIG() As String
            Get
                Return ResourceManager.GetString("GENODEF1RIG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RIW() As String
            Get
                Return ResourceManager.GetString("GENODEF1RIW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RLB() As String
            Get
                Return ResourceManager.GetString("GENODEF1RLB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RLH() As String
            Get
                Return ResourceManager.GetString("GENODEF1RLH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RLI() As String
            Get
                Return ResourceManager.GetString("GENODEF1RLI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RLT() As String
            Get
                Return ResourceManager.GetString("GENODEF1RLT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RME() As String
            Get
                Return ResourceManager.GetString("GENODEF1RME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RN1() As String
            Get
                Return ResourceManager.GetString("GENODEF1RN1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RNM() As String
            Get
                Return ResourceManager.GetString("GENODEF1RNM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ROH() As String
            Get
                Return ResourceManager.GetString("GENODEF1ROH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ROR() As String
            Get
                Return ResourceManager.GetString("GENODEF1ROR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ROV() As String
            Get
                Return ResourceManager.GetString("GENODEF1ROV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RRZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1RRZ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RSE() As String
            Get
                Return ResourceManager.GetString("GENODEF1RSE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RSL() As String
            Get
                Return ResourceManager.GetString("GENODEF1RSL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RTS() As String
            Get
                Return ResourceManager.GetString("GENODEF1RTS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RUJ() As String
            Get
                Return ResourceManager.GetString("GENODEF1RUJ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RWZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1RWZ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1RZK() As String
            Get
                Return ResourceManager.GetString("GENODEF1RZK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S01() As String
            Get
                Return ResourceManager.GetString("GENODEF1S01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S02() As String
            Get
                Return ResourceManager.GetString("GENODEF1S02", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S03() As String
            Get
                Return ResourceManager.GetString("GENODEF1S03", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S04() As String
            Get
                Return ResourceManager.GetString("GENODEF1S04", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S05() As String
            Get
                Return ResourceManager.GetString("GENODEF1S05", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S06() As String
            Get
                Return ResourceManager.GetString("GENODEF1S06", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S08() As String
            Get
                Return ResourceManager.GetString("GENODEF1S08", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S09() As String
            Get
                Return ResourceManager.GetString("GENODEF1S09", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S10() As String
            Get
                Return ResourceManager.GetString("GENODEF1S10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S11() As String
            Get
                Return ResourceManager.GetString("GENODEF1S11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1S12() As String
            Get
                Return ResourceManager.GetString("GENODEF1S12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SAL() As String
            Get
                Return ResourceManager.GetString("GENODEF1SAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SAN() As String
            Get
                Return ResourceManager.GetString("GENODEF1SAN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SBC() As String
            Get
                Return ResourceManager.GetString("GENODEF1SBC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SBN() As String
            Get
                Return ResourceManager.GetString("GENODEF1SBN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SDE() As String
            Get
                Return ResourceManager.GetString("GENODEF1SDE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SDL() As String
            Get
                Return ResourceManager.GetString("GENODEF1SDL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SDM() As String
            Get
                Return ResourceManager.GetString("GENODEF1SDM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SEB() As String
            Get
                Return ResourceManager.GetString("GENODEF1SEB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SER() As String
            Get
                Return ResourceManager.GetString("GENODEF1SER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SES() As String
            Get
                Return ResourceManager.GetString("GENODEF1SES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SFD() As String
            Get
                Return ResourceManager.GetString("GENODEF1SFD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SFF() As String
            Get
                Return ResourceManager.GetString("GENODEF1SFF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SFO() As String
            Get
                Return ResourceManager.GetString("GENODEF1SFO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SGA() As String
            Get
                Return ResourceManager.GetString("GENODEF1SGA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SGH() As String
            Get
                Return ResourceManager.GetString("GENODEF1SGH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SHL() As String
            Get
                Return ResourceManager.GetString("GENODEF1SHL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SHR() As String
            Get
                Return ResourceManager.GetString("GENODEF1SHR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SIT() As String
            Get
                Return ResourceManager.GetString("GENODEF1SIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SLD() As String
            Get
                Return ResourceManager.GetString("GENODEF1SLD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SLR() As String
            Get
                Return ResourceManager.GetString("GENODEF1SLR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SLW() As String
            Get
                Return ResourceManager.GetString("GENODEF1SLW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SLZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1SLZ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SMU() As String
            Get
                Return ResourceManager.GetString("GENODEF1SMU", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SN1() As String
            Get
                Return ResourceManager.GetString("GENODEF1SN1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SOL() As String
            Get
                Return ResourceManager.GetString("GENODEF1SOL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SPB() As String
            Get
                Return ResourceManager.GetString("GENODEF1SPB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SPK() As String
            Get
                Return ResourceManager.GetString("GENODEF1SPK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SPL() As String
            Get
                Return ResourceManager.GetString("GENODEF1SPL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SPM() As String
            Get
                Return ResourceManager.GetString("GENODEF1SPM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SR1() As String
            Get
                Return ResourceManager.GetString("GENODEF1SR1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SR2() As String
            Get
                Return ResourceManager.GetString("GENODEF1SR2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SSB() As String
            Get
                Return ResourceManager.GetString("GENODEF1SSB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SSG() As String
            Get
                Return ResourceManager.GetString("GENODEF1SSG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SST() As String
            Get
                Return ResourceManager.GetString("GENODEF1SST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1STH() As String
            Get
                Return ResourceManager.GetString("GENODEF1STH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1STV() As String
            Get
                Return ResourceManager.GetString("GENODEF1STV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1STY() As String
            Get
                Return ResourceManager.GetString("GENODEF1STY", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SUL() As String
            Get
                Return ResourceManager.GetString("GENODEF1SUL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SUM() As String
            Get
                Return ResourceManager.GetString("GENODEF1SUM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SWD() As String
            Get
                Return ResourceManager.GetString("GENODEF1SWD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SWN() As String
            Get
                Return ResourceManager.GetString("GENODEF1SWN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SWO() As String
            Get
                Return ResourceManager.GetString("GENODEF1SWO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SWR() As String
            Get
                Return ResourceManager.GetString("GENODEF1SWR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SWW() As String
            Get
                Return ResourceManager.GetString("GENODEF1SWW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SYL() As String
            Get
                Return ResourceManager.GetString("GENODEF1SYL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SZF() As String
            Get
                Return ResourceManager.GetString("GENODEF1SZF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SZH() As String
            Get
                Return ResourceManager.GetString("GENODEF1SZH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SZT() As String
            Get
                Return ResourceManager.GetString("GENODEF1SZT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1SZV() As String
            Get
                Return ResourceManager.GetString("GENODEF1SZV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TAE() As String
            Get
                Return ResourceManager.GetString("GENODEF1TAE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TAV() As String
            Get
                Return ResourceManager.GetString("GENODEF1TAV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TEI() As String
            Get
                Return ResourceManager.GetString("GENODEF1TEI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TGB() As String
            Get
                Return ResourceManager.GetString("GENODEF1TGB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1THA() As String
            Get
                Return ResourceManager.GetString("GENODEF1THA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1THG() As String
            Get
                Return ResourceManager.GetString("GENODEF1THG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1THS() As String
            Get
                Return ResourceManager.GetString("GENODEF1THS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TIE() As String
            Get
                Return ResourceManager.GetString("GENODEF1TIE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TKI() As String
            Get
                Return ResourceManager.GetString("GENODEF1TKI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TOB() As String
            Get
                Return ResourceManager.GetString("GENODEF1TOB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TRH() As String
            Get
                Return ResourceManager.GetString("GENODEF1TRH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TRU() As String
            Get
                Return ResourceManager.GetString("GENODEF1TRU", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1TUS() As String
            Get
                Return ResourceManager.GetString("GENODEF1TUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1UNS() As String
            Get
                Return ResourceManager.GetString("GENODEF1UNS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1UPL() As String
            Get
                Return ResourceManager.GetString("GENODEF1UPL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1URS() As String
            Get
                Return ResourceManager.GetString("GENODEF1URS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1V20() As String
            Get
                Return ResourceManager.GetString("GENODEF1V20", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1V21() As String
            Get
                Return ResourceManager.GetString("GENODEF1V21", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1V22() As String
            Get
                Return ResourceManager.GetString("GENODEF1V22", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1V23() As String
            Get
                Return ResourceManager.GetString("GENODEF1V23", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1V24() As String
            Get
                Return ResourceManager.GetString("GENODEF1V24", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1V25() As String
            Get
                Return ResourceManager.GetString("GENODEF1V25", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VAG() As String
            Get
                Return ResourceManager.GetString("GENODEF1VAG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VAR() As String
            Get
                Return ResourceManager.GetString("GENODEF1VAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VBD() As String
            Get
                Return ResourceManager.GetString("GENODEF1VBD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VBV() As String
            Get
                Return ResourceManager.GetString("GENODEF1VBV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VEC() As String
            Get
                Return ResourceManager.GetString("GENODEF1VEC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VER() As String
            Get
                Return ResourceManager.GetString("GENODEF1VER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VIR() As String
            Get
                Return ResourceManager.GetString("GENODEF1VIR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VIS() As String
            Get
                Return ResourceManager.GetString("GENODEF1VIS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VIT() As String
            Get
                Return ResourceManager.GetString("GENODEF1VIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK1() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK2() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK3() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK4() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK6() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK7() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK8() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VK9() As String
            Get
                Return ResourceManager.GetString("GENODEF1VK9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VLM() As String
            Get
                Return ResourceManager.GetString("GENODEF1VLM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VNH() As String
            Get
                Return ResourceManager.GetString("GENODEF1VNH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1VRR() As String
            Get
                Return ResourceManager.GetString("GENODEF1VRR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WAA() As String
            Get
                Return ResourceManager.GetString("GENODEF1WAA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WAK() As String
            Get
                Return ResourceManager.GetString("GENODEF1WAK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WAS() As String
            Get
                Return ResourceManager.GetString("GENODEF1WAS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WB1() As String
            Get
                Return ResourceManager.GetString("GENODEF1WB1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WBA() As String
            Get
                Return ResourceManager.GetString("GENODEF1WBA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WDF() As String
            Get
                Return ResourceManager.GetString("GENODEF1WDF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WDH() As String
            Get
                Return ResourceManager.GetString("GENODEF1WDH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WDN() As String
            Get
                Return ResourceManager.GetString("GENODEF1WDN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WDS() As String
            Get
                Return ResourceManager.GetString("GENODEF1WDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WE1() As String
            Get
                Return ResourceManager.GetString("GENODEF1WE1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WED() As String
            Get
                Return ResourceManager.GetString("GENODEF1WED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WEF() As String
            Get
                Return ResourceManager.GetString("GENODEF1WEF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WEI() As String
            Get
                Return ResourceManager.GetString("GENODEF1WEI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WEO() As String
            Get
                Return ResourceManager.GetString("GENODEF1WEO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WEV() As String
            Get
                Return ResourceManager.GetString("GENODEF1WEV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WFN() As String
            Get
                Return ResourceManager.GetString("GENODEF1WFN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WFV() As String
            Get
                Return ResourceManager.GetString("GENODEF1WFV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WGO() As String
            Get
                Return ResourceManager.GetString("GENODEF1WGO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WHD() As String
            Get
                Return ResourceManager.GetString("GENODEF1WHD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WHO() As String
            Get
                Return ResourceManager.GetString("GENODEF1WHO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WHV() As String
            Get
                Return ResourceManager.GetString("GENODEF1WHV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WIK() As String
            Get
                Return ResourceManager.GetString("GENODEF1WIK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WIM() As String
            Get
                Return ResourceManager.GetString("GENODEF1WIM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WLT() As String
            Get
                Return ResourceManager.GetString("GENODEF1WLT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WM1() As String
            Get
                Return ResourceManager.GetString("GENODEF1WM1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WOB() As String
            Get
                Return ResourceManager.GetString("GENODEF1WOB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WOG() As String
            Get
                Return ResourceManager.GetString("GENODEF1WOG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WOH() As String
            Get
                Return ResourceManager.GetString("GENODEF1WOH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WOP() As String
            Get
                Return ResourceManager.GetString("GENODEF1WOP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WOT() As String
            Get
                Return ResourceManager.GetString("GENODEF1WOT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WRE() As String
            Get
                Return ResourceManager.GetString("GENODEF1WRE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WRH() As String
            Get
                Return ResourceManager.GetString("GENODEF1WRH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WRI() As String
            Get
                Return ResourceManager.GetString("GENODEF1WRI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WRN() As String
            Get
                Return ResourceManager.GetString("GENODEF1WRN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WSD() As String
            Get
                Return ResourceManager.GetString("GENODEF1WSD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WSS() As String
            Get
                Return ResourceManager.GetString("GENODEF1WSS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WSZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1WSZ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WTS() As String
            Get
                Return ResourceManager.GetString("GENODEF1WTS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WU1() As String
            Get
                Return ResourceManager.GetString("GENODEF1WU1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WUL() As String
            Get
                Return ResourceManager.GetString("GENODEF1WUL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WWA() As String
            Get
                Return ResourceManager.GetString("GENODEF1WWA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WWM() As String
            Get
                Return ResourceManager.GetString("GENODEF1WWM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WYK() As String
            Get
                Return ResourceManager.GetString("GENODEF1WYK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1WZL() As String
            Get
                Return ResourceManager.GetString("GENODEF1WZL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1Z01() As String
            Get
                Return ResourceManager.GetString("GENODEF1Z01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ZIR() As String
            Get
                Return ResourceManager.GetString("GENODEF1ZIR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ZOR() As String
            Get
                Return ResourceManager.GetString("GENODEF1ZOR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ZSP() As String
            Get
                Return ResourceManager.GetString("GENODEF1ZSP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ZTZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1ZTZ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEF1ZUS() As String
            Get
                Return ResourceManager.GetString("GENODEF1ZUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFF120() As String
            Get
                Return ResourceManager.GetString("GENODEFF120", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFF200() As String
            Get
                Return ResourceManager.GetString("GENODEFF200", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFF250() As String
            Get
                Return ResourceManager.GetString("GENODEFF250", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFF280() As String
            Get
                Return ResourceManager.GetString("GENODEFF280", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFF520() As String
            Get
                Return ResourceManager.GetString("GENODEFF520", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFF701() As String
            Get
                Return ResourceManager.GetString("GENODEFF701", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFF760() As String
            Get
                Return ResourceManager.GetString("GENODEFF760", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFFBRO() As String
            Get
                Return ResourceManager.GetString("GENODEFFBRO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEFFXXX() As String
            Get
                Return ResourceManager.GetString("GENODEFFXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEM1AHL() As String
            Get
                Return ResourceManager.GetString("GENODEM1AHL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEM1ALA() As String
            Get
                Return ResourceManager.GetString("GENODEM1ALA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEM1ANO() As String
            Get
                Return ResourceManager.GetString("GENODEM1ANO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GENODEM1ANR() As String
            Get
                Return ResourceManager.GetString("GENODEM1ANR", resourceCulture)
            End Get
        End Property
        
    End Module
End Namespace
