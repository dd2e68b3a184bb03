Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property GENODED1MUC() As String
            Get
                Return ResourceManager.GetString("GENODED1MUC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1NFB() As String
            Get
                Return ResourceManager.GetString("GENODED1NFB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1NKR() As String
            Get
                Return ResourceManager.GetString("GENODED1NKR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1NLD() As String
            Get
                Return ResourceManager.GetString("GENODED1NLD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1NRH() As String
            Get
                Return ResourceManager.GetString("GENODED1NRH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1NSS() As String
            Get
                Return ResourceManager.GetString("GENODED1NSS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1NWD() As String
            Get
                Return ResourceManager.GetString("GENODED1NWD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1OSE() As String
            Get
                Return ResourceManager.GetString("GENODED1OSE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PA1() As String
            Get
                Return ResourceManager.GetString("GENODED1PA1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PA2() As String
            Get
                Return ResourceManager.GetString("GENODED1PA2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PA3() As String
            Get
                Return ResourceManager.GetString("GENODED1PA3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PA4() As String
            Get
                Return ResourceManager.GetString("GENODED1PA4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PA5() As String
            Get
                Return ResourceManager.GetString("GENODED1PA5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PA6() As String
            Get
                Return ResourceManager.GetString("GENODED1PA6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PA7() As String
            Get
                Return ResourceManager.GetString("GENODED1PA7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PAF() As String
            Get
                Return ResourceManager.GetString("GENODED1PAF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PAX() As String
            Get
                Return ResourceManager.GetString("GENODED1PAX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1PRU() As String
            Get
                Return ResourceManager.GetString("GENODED1PRU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RBC() As String
            Get
                Return ResourceManager.GetString("GENODED1RBC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RBO() As String
            Get
                Return ResourceManager.GetString("GENODED1RBO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RKI() As String
            Get
                Return ResourceManager.GetString("GENODED1RKI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RKO() As String
            Get
                Return ResourceManager.GetString("GENODED1RKO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RLW() As String
            Get
                Return ResourceManager.GetString("GENODED1RLW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RSC() As String
            Get
                Return ResourceManager.GetString("GENODED1RSC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RST() As String
            Get
                Return ResourceManager.GetString("GENODED1RST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1RWL() As String
            Get
                Return ResourceManager.GetString("GENODED1RWL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SAM() As String
            Get
                Return ResourceManager.GetString("GENODED1SAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SEG() As String
            Get
                Return ResourceManager.GetString("GENODED1SEG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SLE() As String
            Get
                Return ResourceManager.GetString("GENODED1SLE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SMR() As String
            Get
                Return ResourceManager.GetString("GENODED1SMR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SPE() As String
            Get
                Return ResourceManager.GetString("GENODED1SPE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SPK() As String
            Get
                Return ResourceManager.GetString("GENODED1SPK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SPW() As String
            Get
                Return ResourceManager.GetString("GENODED1SPW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SRB() As String
            Get
                Return ResourceManager.GetString("GENODED1SRB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1SRH() As String
            Get
                Return ResourceManager.GetString("GENODED1SRH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1STB() As String
            Get
                Return ResourceManager.GetString("GENODED1STB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1TVB() As String
            Get
                Return ResourceManager.GetString("GENODED1TVB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1UMO() As String
            Get
                Return ResourceManager.GetString("GENODED1UMO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1VRR() As String
            Get
                Return ResourceManager.GetString("GENODED1VRR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1VSN() As String
            Get
                Return ResourceManager.GetString("GENODED1VSN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WIL() As String
            Get
                Return ResourceManager.GetString("GENODED1WIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WLG() As String
            Get
                Return ResourceManager.GetString("GENODED1WLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WND() As String
            Get
                Return ResourceManager.GetString("GENODED1WND", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WPF() As String
            Get
                Return ResourceManager.GetString("GENODED1WPF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WSC() As String
            Get
                Return ResourceManager.GetString("GENODED1WSC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WSL() As String
            Get
                Return ResourceManager.GetString("GENODED1WSL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WTL() As String
            Get
                Return ResourceManager.GetString("GENODED1WTL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WUR() As String
            Get
                Return ResourceManager.GetString("GENODED1WUR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODED1WVI() As String
            Get
                Return ResourceManager.GetString("GENODED1WVI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEDD570() As String
            Get
                Return ResourceManager.GetString("GENODEDD570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEDDXXX() As String
            Get
                Return ResourceManager.GetString("GENODEDDXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1815() As String
            Get
                Return ResourceManager.GetString("GENODEF1815", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AB1() As String
            Get
                Return ResourceManager.GetString("GENODEF1AB1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AB2() As String
            Get
                Return ResourceManager.GetString("GENODEF1AB2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ABS() As String
            Get
                Return ResourceManager.GetString("GENODEF1ABS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ADE() As String
            Get
                Return ResourceManager.GetString("GENODEF1ADE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ADZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1ADZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AGE() As String
            Get
                Return ResourceManager.GetString("GENODEF1AGE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AIB() As String
            Get
                Return ResourceManager.GetString("GENODEF1AIB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AIG() As String
            Get
                Return ResourceManager.GetString("GENODEF1AIG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AIL() As String
            Get
                Return ResourceManager.GetString("GENODEF1AIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AIT() As String
            Get
                Return ResourceManager.GetString("GENODEF1AIT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ALK() As String
            Get
                Return ResourceManager.GetString("GENODEF1ALK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ALX() As String
            Get
                Return ResourceManager.GetString("GENODEF1ALX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ALZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1ALZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AMV() As String
            Get
                Return ResourceManager.GetString("GENODEF1AMV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ANK() As String
            Get
                Return ResourceManager.GetString("GENODEF1ANK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ANS() As String
            Get
                Return ResourceManager.GetString("GENODEF1ANS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AOE() As String
            Get
                Return ResourceManager.GetString("GENODEF1AOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1APE() As String
            Get
                Return ResourceManager.GetString("GENODEF1APE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ARF() As String
            Get
                Return ResourceManager.GetString("GENODEF1ARF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ARH() As String
            Get
                Return ResourceManager.GetString("GENODEF1ARH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ASG() As String
            Get
                Return ResourceManager.GetString("GENODEF1ASG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AST() As String
            Get
                Return ResourceManager.GetString("GENODEF1AST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ASU() As String
            Get
                Return ResourceManager.GetString("GENODEF1ASU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ATE() As String
            Get
                Return ResourceManager.GetString("GENODEF1ATE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AUB() As String
            Get
                Return ResourceManager.GetString("GENODEF1AUB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AUO() As String
            Get
                Return ResourceManager.GetString("GENODEF1AUO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1AUS() As String
            Get
                Return ResourceManager.GetString("GENODEF1AUS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BA2() As String
            Get
                Return ResourceManager.GetString("GENODEF1BA2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BAG() As String
            Get
                Return ResourceManager.GetString("GENODEF1BAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BAM() As String
            Get
                Return ResourceManager.GetString("GENODEF1BAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BAR() As String
            Get
                Return ResourceManager.GetString("GENODEF1BAR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BBH() As String
            Get
                Return ResourceManager.GetString("GENODEF1BBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BBR() As String
            Get
                Return ResourceManager.GetString("GENODEF1BBR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BBT() As String
            Get
                Return ResourceManager.GetString("GENODEF1BBT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BCH() As String
            Get
                Return ResourceManager.GetString("GENODEF1BCH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BCK() As String
            Get
                Return ResourceManager.GetString("GENODEF1BCK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BDS() As String
            Get
                Return ResourceManager.GetString("GENODEF1BDS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BEB() As String
            Get
                Return ResourceManager.GetString("GENODEF1BEB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BEH() As String
            Get
                Return ResourceManager.GetString("GENODEF1BEH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BEV() As String
            Get
                Return ResourceManager.GetString("GENODEF1BEV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BFS() As String
            Get
                Return ResourceManager.GetString("GENODEF1BFS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BGB() As String
            Get
                Return ResourceManager.GetString("GENODEF1BGB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BGL() As String
            Get
                Return ResourceManager.GetString("GENODEF1BGL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BGO() As String
            Get
                Return ResourceManager.GetString("GENODEF1BGO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BHD() As String
            Get
                Return ResourceManager.GetString("GENODEF1BHD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BHN() As String
            Get
                Return ResourceManager.GetString("GENODEF1BHN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BIN() As String
            Get
                Return ResourceManager.GetString("GENODEF1BIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BIR() As String
            Get
                Return ResourceManager.GetString("GENODEF1BIR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BKO() As String
            Get
                Return ResourceManager.GetString("GENODEF1BKO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BKW() As String
            Get
                Return ResourceManager.GetString("GENODEF1BKW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BLF() As String
            Get
                Return ResourceManager.GetString("GENODEF1BLF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BLG() As String
            Get
                Return ResourceManager.GetString("GENODEF1BLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BLN() As String
            Get
                Return ResourceManager.GetString("GENODEF1BLN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BLT() As String
            Get
                Return ResourceManager.GetString("GENODEF1BLT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BNT() As String
            Get
                Return ResourceManager.GetString("GENODEF1BNT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BOA() As String
            Get
                Return ResourceManager.GetString("GENODEF1BOA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BOG() As String
            Get
                Return ResourceManager.GetString("GENODEF1BOG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BOH() As String
            Get
                Return ResourceManager.GetString("GENODEF1BOH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BOI() As String
            Get
                Return ResourceManager.GetString("GENODEF1BOI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BOO() As String
            Get
                Return ResourceManager.GetString("GENODEF1BOO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BOR() As String
            Get
                Return ResourceManager.GetString("GENODEF1BOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BPL() As String
            Get
                Return ResourceManager.GetString("GENODEF1BPL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BRB() As String
            Get
                Return ResourceManager.GetString("GENODEF1BRB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BRG() As String
            Get
                Return ResourceManager.GetString("GENODEF1BRG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BRK() As String
            Get
                Return ResourceManager.GetString("GENODEF1BRK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BRN() As String
            Get
                Return ResourceManager.GetString("GENODEF1BRN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BRV() As String
            Get
                Return ResourceManager.GetString("GENODEF1BRV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BSB() As String
            Get
                Return ResourceManager.GetString("GENODEF1BSB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BSD() As String
            Get
                Return ResourceManager.GetString("GENODEF1BSD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BSI() As String
            Get
                Return ResourceManager.GetString("GENODEF1BSI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BSL() As String
            Get
                Return ResourceManager.GetString("GENODEF1BSL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BST() As String
            Get
                Return ResourceManager.GetString("GENODEF1BST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BTA() As String
            Get
                Return ResourceManager.GetString("GENODEF1BTA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BTO() As String
            Get
                Return ResourceManager.GetString("GENODEF1BTO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BUK() As String
            Get
                Return ResourceManager.GetString("GENODEF1BUK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BUR() As String
            Get
                Return ResourceManager.GetString("GENODEF1BUR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BUT() As String
            Get
                Return ResourceManager.GetString("GENODEF1BUT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BVB() As String
            Get
                Return ResourceManager.GetString("GENODEF1BVB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BWI() As String
            Get
                Return ResourceManager.GetString("GENODEF1BWI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1BZV() As String
            Get
                Return ResourceManager.GetString("GENODEF1BZV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1CH1() As String
            Get
                Return ResourceManager.GetString("GENODEF1CH1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1CHA() As String
            Get
                Return ResourceManager.GetString("GENODEF1CHA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1CLP() As String
            Get
                Return ResourceManager.GetString("GENODEF1CLP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1CLZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1CLZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1COP() As String
            Get
                Return ResourceManager.GetString("GENODEF1COP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1COS() As String
            Get
                Return ResourceManager.GetString("GENODEF1COS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DAB() As String
            Get
                Return ResourceManager.GetString("GENODEF1DAB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DAM() As String
            Get
                Return ResourceManager.GetString("GENODEF1DAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DBR() As String
            Get
                Return ResourceManager.GetString("GENODEF1DBR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DCA() As String
            Get
                Return ResourceManager.GetString("GENODEF1DCA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DEG() As String
            Get
                Return ResourceManager.GetString("GENODEF1DEG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DES() As String
            Get
                Return ResourceManager.GetString("GENODEF1DES", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DGF() As String
            Get
                Return ResourceManager.GetString("GENODEF1DGF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DGV() As String
            Get
                Return ResourceManager.GetString("GENODEF1DGV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DIH() As String
            Get
                Return ResourceManager.GetString("GENODEF1DIH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DIK() As String
            Get
                Return ResourceManager.GetString("GENODEF1DIK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DIM() As String
            Get
                Return ResourceManager.GetString("GENODEF1DIM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DKV() As String
            Get
                Return ResourceManager.GetString("GENODEF1DKV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DL1() As String
            Get
                Return ResourceManager.GetString("GENODEF1DL1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DLG() As String
            Get
                Return ResourceManager.GetString("GENODEF1DLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DM1() As String
            Get
                Return ResourceManager.GetString("GENODEF1DM1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DON() As String
            Get
                Return ResourceManager.GetString("GENODEF1DON", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DRA() As String
            Get
                Return ResourceManager.GetString("GENODEF1DRA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DRO() As String
            Get
                Return ResourceManager.GetString("GENODEF1DRO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DRS() As String
            Get
                Return ResourceManager.GetString("GENODEF1DRS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DS1() As String
            Get
                Return ResourceManager.GetString("GENODEF1DS1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DSB() As String
            Get
                Return ResourceManager.GetString("GENODEF1DSB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DSS() As String
            Get
                Return ResourceManager.GetString("GENODEF1DSS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DST() As String
            Get
                Return ResourceManager.GetString("GENODEF1DST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DTA() As String
            Get
                Return ResourceManager.GetString("GENODEF1DTA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DTZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1DTZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DUD() As String
            Get
                Return ResourceManager.GetString("GENODEF1DUD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DVR() As String
            Get
                Return ResourceManager.GetString("GENODEF1DVR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1DZ1() As String
            Get
                Return ResourceManager.GetString("GENODEF1DZ1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EAU() As String
            Get
                Return ResourceManager.GetString("GENODEF1EAU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EBG() As String
            Get
                Return ResourceManager.GetString("GENODEF1EBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EBR() As String
            Get
                Return ResourceManager.GetString("GENODEF1EBR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EBV() As String
            Get
                Return ResourceManager.GetString("GENODEF1EBV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EDE() As String
            Get
                Return ResourceManager.GetString("GENODEF1EDE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EDR() As String
            Get
                Return ResourceManager.GetString("GENODEF1EDR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EDV() As String
            Get
                Return ResourceManager.GetString("GENODEF1EDV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EFD() As String
            Get
                Return ResourceManager.GetString("GENODEF1EFD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EFO() As String
            Get
                Return ResourceManager.GetString("GENODEF1EFO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EGB() As String
            Get
                Return ResourceManager.GetString("GENODEF1EGB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EGR() As String
            Get
                Return ResourceManager.GetString("GENODEF1EGR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EIL() As String
            Get
                Return ResourceManager.GetString("GENODEF1EIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EIN() As String
            Get
                Return ResourceManager.GetString("GENODEF1EIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EK1() As String
            Get
                Return ResourceManager.GetString("GENODEF1EK1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ELB() As String
            Get
                Return ResourceManager.GetString("GENODEF1ELB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ELM() As String
            Get
                Return ResourceManager.GetString("GENODEF1ELM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EMK() As String
            Get
                Return ResourceManager.GetString("GENODEF1EMK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ENA() As String
            Get
                Return ResourceManager.GetString("GENODEF1ENA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ENB() As String
            Get
                Return ResourceManager.GetString("GENODEF1ENB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ER1() As String
            Get
                Return ResourceManager.GetString("GENODEF1ER1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ERG() As String
            Get
                Return ResourceManager.GetString("GENODEF1ERG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ERN() As String
            Get
                Return ResourceManager.GetString("GENODEF1ERN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ESA() As String
            Get
                Return ResourceManager.GetString("GENODEF1ESA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ESE() As String
            Get
                Return ResourceManager.GetString("GENODEF1ESE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ESN() As String
            Get
                Return ResourceManager.GetString("GENODEF1ESN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ESO() As String
            Get
                Return ResourceManager.GetString("GENODEF1ESO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ESW() As String
            Get
                Return ResourceManager.GetString("GENODEF1ESW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ETK() As String
            Get
                Return ResourceManager.GetString("GENODEF1ETK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EUB() As String
            Get
                Return ResourceManager.GetString("GENODEF1EUB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EUR() As String
            Get
                Return ResourceManager.GetString("GENODEF1EUR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EUT() As String
            Get
                Return ResourceManager.GetString("GENODEF1EUT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1EXT() As String
            Get
                Return ResourceManager.GetString("GENODEF1EXT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FBK() As String
            Get
                Return ResourceManager.GetString("GENODEF1FBK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FCH() As String
            Get
                Return ResourceManager.GetString("GENODEF1FCH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FEC() As String
            Get
                Return ResourceManager.GetString("GENODEF1FEC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FEW() As String
            Get
                Return ResourceManager.GetString("GENODEF1FEW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FFB() As String
            Get
                Return ResourceManager.GetString("GENODEF1FFB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FKS() As String
            Get
                Return ResourceManager.GetString("GENODEF1FKS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FLN() As String
            Get
                Return ResourceManager.GetString("GENODEF1FLN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FLS() As String
            Get
                Return ResourceManager.GetString("GENODEF1FLS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FOH() As String
            Get
                Return ResourceManager.GetString("GENODEF1FOH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FOR() As String
            Get
                Return ResourceManager.GetString("GENODEF1FOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FOY() As String
            Get
                Return ResourceManager.GetString("GENODEF1FOY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FRB() As String
            Get
                Return ResourceManager.GetString("GENODEF1FRB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FRD() As String
            Get
                Return ResourceManager.GetString("GENODEF1FRD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FSR() As String
            Get
                Return ResourceManager.GetString("GENODEF1FSR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FUE() As String
            Get
                Return ResourceManager.GetString("GENODEF1FUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FW1() As String
            Get
                Return ResourceManager.GetString("GENODEF1FW1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FWA() As String
            Get
                Return ResourceManager.GetString("GENODEF1FWA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FWH() As String
            Get
                Return ResourceManager.GetString("GENODEF1FWH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1FYS() As String
            Get
                Return ResourceManager.GetString("GENODEF1FYS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GA1() As String
            Get
                Return ResourceManager.GetString("GENODEF1GA1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GAA() As String
            Get
                Return ResourceManager.GetString("GENODEF1GAA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GAH() As String
            Get
                Return ResourceManager.GetString("GENODEF1GAH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GAP() As String
            Get
                Return ResourceManager.GetString("GENODEF1GAP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GBF() As String
            Get
                Return ResourceManager.GetString("GENODEF1GBF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GBH() As String
            Get
                Return ResourceManager.GetString("GENODEF1GBH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GC1() As String
            Get
                Return ResourceManager.GetString("GENODEF1GC1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GDB() As String
            Get
                Return ResourceManager.GetString("GENODEF1GDB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GDG() As String
            Get
                Return ResourceManager.GetString("GENODEF1GDG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GEM() As String
            Get
                Return ResourceManager.GetString("GENODEF1GEM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GEV() As String
            Get
                Return ResourceManager.GetString("GENODEF1GEV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GFS() As String
            Get
                Return ResourceManager.GetString("GENODEF1GFS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GIL() As String
            Get
                Return ResourceManager.GetString("GENODEF1GIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GKT() As String
            Get
                Return ResourceManager.GetString("GENODEF1GKT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
