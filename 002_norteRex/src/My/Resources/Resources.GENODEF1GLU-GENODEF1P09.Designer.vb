Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property GENODEF1GLU() As String
            Get
                Return ResourceManager.GetString("GENODEF1GLU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GMD() As String
            Get
                Return ResourceManager.GetString("GENODEF1GMD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GMR() As String
            Get
                Return ResourceManager.GetString("GENODEF1GMR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GMU() As String
            Get
                Return ResourceManager.GetString("GENODEF1GMU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GMV() As String
            Get
                Return ResourceManager.GetString("GENODEF1GMV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GOE() As String
            Get
                Return ResourceManager.GetString("GENODEF1GOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GPF() As String
            Get
                Return ResourceManager.GetString("GENODEF1GPF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GR1() As String
            Get
                Return ResourceManager.GetString("GENODEF1GR1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GRR() As String
            Get
                Return ResourceManager.GetString("GENODEF1GRR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GRS() As String
            Get
                Return ResourceManager.GetString("GENODEF1GRS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GRT() As String
            Get
                Return ResourceManager.GetString("GENODEF1GRT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GRW() As String
            Get
                Return ResourceManager.GetString("GENODEF1GRW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GSB() As String
            Get
                Return ResourceManager.GetString("GENODEF1GSB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GSC() As String
            Get
                Return ResourceManager.GetString("GENODEF1GSC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GSH() As String
            Get
                Return ResourceManager.GetString("GENODEF1GSH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GTH() As String
            Get
                Return ResourceManager.GetString("GENODEF1GTH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GU1() As String
            Get
                Return ResourceManager.GetString("GENODEF1GU1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GUB() As String
            Get
                Return ResourceManager.GetString("GENODEF1GUB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GUE() As String
            Get
                Return ResourceManager.GetString("GENODEF1GUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GZ1() As String
            Get
                Return ResourceManager.GetString("GENODEF1GZ1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GZ2() As String
            Get
                Return ResourceManager.GetString("GENODEF1GZ2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1GZH() As String
            Get
                Return ResourceManager.GetString("GENODEF1GZH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HAA() As String
            Get
                Return ResourceManager.GetString("GENODEF1HAA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HAC() As String
            Get
                Return ResourceManager.GetString("GENODEF1HAC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HAL() As String
            Get
                Return ResourceManager.GetString("GENODEF1HAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HAR() As String
            Get
                Return ResourceManager.GetString("GENODEF1HAR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HAS() As String
            Get
                Return ResourceManager.GetString("GENODEF1HAS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HAT() As String
            Get
                Return ResourceManager.GetString("GENODEF1HAT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HB1() As String
            Get
                Return ResourceManager.GetString("GENODEF1HB1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HB2() As String
            Get
                Return ResourceManager.GetString("GENODEF1HB2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HBG() As String
            Get
                Return ResourceManager.GetString("GENODEF1HBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HBV() As String
            Get
                Return ResourceManager.GetString("GENODEF1HBV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HBW() As String
            Get
                Return ResourceManager.GetString("GENODEF1HBW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HDG() As String
            Get
                Return ResourceManager.GetString("GENODEF1HDG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HDW() As String
            Get
                Return ResourceManager.GetString("GENODEF1HDW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HEM() As String
            Get
                Return ResourceManager.GetString("GENODEF1HEM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HFA() As String
            Get
                Return ResourceManager.GetString("GENODEF1HFA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HFG() As String
            Get
                Return ResourceManager.GetString("GENODEF1HFG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HGA() As String
            Get
                Return ResourceManager.GetString("GENODEF1HGA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HGM() As String
            Get
                Return ResourceManager.GetString("GENODEF1HGM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HH1() As String
            Get
                Return ResourceManager.GetString("GENODEF1HH1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HH2() As String
            Get
                Return ResourceManager.GetString("GENODEF1HH2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HH3() As String
            Get
                Return ResourceManager.GetString("GENODEF1HH3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HH4() As String
            Get
                Return ResourceManager.GetString("GENODEF1HH4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HHK() As String
            Get
                Return ResourceManager.GetString("GENODEF1HHK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HHS() As String
            Get
                Return ResourceManager.GetString("GENODEF1HHS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HHU() As String
            Get
                Return ResourceManager.GetString("GENODEF1HHU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HIG() As String
            Get
                Return ResourceManager.GetString("GENODEF1HIG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HIH() As String
            Get
                Return ResourceManager.GetString("GENODEF1HIH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HIS() As String
            Get
                Return ResourceManager.GetString("GENODEF1HIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HKB() As String
            Get
                Return ResourceManager.GetString("GENODEF1HKB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HLN() As String
            Get
                Return ResourceManager.GetString("GENODEF1HLN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HLU() As String
            Get
                Return ResourceManager.GetString("GENODEF1HLU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HMA() As String
            Get
                Return ResourceManager.GetString("GENODEF1HMA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HMF() As String
            Get
                Return ResourceManager.GetString("GENODEF1HMF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HMN() As String
            Get
                Return ResourceManager.GetString("GENODEF1HMN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HMP() As String
            Get
                Return ResourceManager.GetString("GENODEF1HMP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HMV() As String
            Get
                Return ResourceManager.GetString("GENODEF1HMV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HNT() As String
            Get
                Return ResourceManager.GetString("GENODEF1HNT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HO1() As String
            Get
                Return ResourceManager.GetString("GENODEF1HO1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HOB() As String
            Get
                Return ResourceManager.GetString("GENODEF1HOB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HOO() As String
            Get
                Return ResourceManager.GetString("GENODEF1HOO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HOY() As String
            Get
                Return ResourceManager.GetString("GENODEF1HOY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HPN() As String
            Get
                Return ResourceManager.GetString("GENODEF1HPN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HR1() As String
            Get
                Return ResourceManager.GetString("GENODEF1HR1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HRV() As String
            Get
                Return ResourceManager.GetString("GENODEF1HRV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HSB() As String
            Get
                Return ResourceManager.GetString("GENODEF1HSB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HSC() As String
            Get
                Return ResourceManager.GetString("GENODEF1HSC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HSE() As String
            Get
                Return ResourceManager.GetString("GENODEF1HSE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HST() As String
            Get
                Return ResourceManager.GetString("GENODEF1HST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HTE() As String
            Get
                Return ResourceManager.GetString("GENODEF1HTE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HTF() As String
            Get
                Return ResourceManager.GetString("GENODEF1HTF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HTL() As String
            Get
                Return ResourceManager.GetString("GENODEF1HTL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HTR() As String
            Get
                Return ResourceManager.GetString("GENODEF1HTR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HUA() As String
            Get
                Return ResourceManager.GetString("GENODEF1HUA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HUD() As String
            Get
                Return ResourceManager.GetString("GENODEF1HUD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HUE() As String
            Get
                Return ResourceManager.GetString("GENODEF1HUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HUM() As String
            Get
                Return ResourceManager.GetString("GENODEF1HUM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HUV() As String
            Get
                Return ResourceManager.GetString("GENODEF1HUV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HWA() As String
            Get
                Return ResourceManager.GetString("GENODEF1HWA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HWI() As String
            Get
                Return ResourceManager.GetString("GENODEF1HWI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HWR() As String
            Get
                Return ResourceManager.GetString("GENODEF1HWR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HWV() As String
            Get
                Return ResourceManager.GetString("GENODEF1HWV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HZH() As String
            Get
                Return ResourceManager.GetString("GENODEF1HZH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HZN() As String
            Get
                Return ResourceManager.GetString("GENODEF1HZN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HZO() As String
            Get
                Return ResourceManager.GetString("GENODEF1HZO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1HZR() As String
            Get
                Return ResourceManager.GetString("GENODEF1HZR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ICH() As String
            Get
                Return ResourceManager.GetString("GENODEF1ICH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1IMV() As String
            Get
                Return ResourceManager.GetString("GENODEF1IMV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1INP() As String
            Get
                Return ResourceManager.GetString("GENODEF1INP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ISE() As String
            Get
                Return ResourceManager.GetString("GENODEF1ISE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ISV() As String
            Get
                Return ResourceManager.GetString("GENODEF1ISV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1JE1() As String
            Get
                Return ResourceManager.GetString("GENODEF1JE1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1JET() As String
            Get
                Return ResourceManager.GetString("GENODEF1JET", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1JEV() As String
            Get
                Return ResourceManager.GetString("GENODEF1JEV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KAB() As String
            Get
                Return ResourceManager.GetString("GENODEF1KAB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KBL() As String
            Get
                Return ResourceManager.GetString("GENODEF1KBL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KBW() As String
            Get
                Return ResourceManager.GetString("GENODEF1KBW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KC2() As String
            Get
                Return ResourceManager.GetString("GENODEF1KC2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KEM() As String
            Get
                Return ResourceManager.GetString("GENODEF1KEM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KEV() As String
            Get
                Return ResourceManager.GetString("GENODEF1KEV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KFB() As String
            Get
                Return ResourceManager.GetString("GENODEF1KFB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KIL() As String
            Get
                Return ResourceManager.GetString("GENODEF1KIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KLK() As String
            Get
                Return ResourceManager.GetString("GENODEF1KLK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KM1() As String
            Get
                Return ResourceManager.GetString("GENODEF1KM1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KOE() As String
            Get
                Return ResourceManager.GetString("GENODEF1KOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KRR() As String
            Get
                Return ResourceManager.GetString("GENODEF1KRR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KS2() As String
            Get
                Return ResourceManager.GetString("GENODEF1KS2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KT1() As String
            Get
                Return ResourceManager.GetString("GENODEF1KT1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KTZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1KTZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1KU1() As String
            Get
                Return ResourceManager.GetString("GENODEF1KU1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LAP() As String
            Get
                Return ResourceManager.GetString("GENODEF1LAP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LAS() As String
            Get
                Return ResourceManager.GetString("GENODEF1LAS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LAU() As String
            Get
                Return ResourceManager.GetString("GENODEF1LAU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LBB() As String
            Get
                Return ResourceManager.GetString("GENODEF1LBB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LEN() As String
            Get
                Return ResourceManager.GetString("GENODEF1LEN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LER() As String
            Get
                Return ResourceManager.GetString("GENODEF1LER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LH1() As String
            Get
                Return ResourceManager.GetString("GENODEF1LH1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LIA() As String
            Get
                Return ResourceManager.GetString("GENODEF1LIA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LIF() As String
            Get
                Return ResourceManager.GetString("GENODEF1LIF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LIG() As String
            Get
                Return ResourceManager.GetString("GENODEF1LIG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LN1() As String
            Get
                Return ResourceManager.GetString("GENODEF1LN1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LND() As String
            Get
                Return ResourceManager.GetString("GENODEF1LND", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LOG() As String
            Get
                Return ResourceManager.GetString("GENODEF1LOG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LON() As String
            Get
                Return ResourceManager.GetString("GENODEF1LON", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LRU() As String
            Get
                Return ResourceManager.GetString("GENODEF1LRU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LSR() As String
            Get
                Return ResourceManager.GetString("GENODEF1LSR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LST() As String
            Get
                Return ResourceManager.GetString("GENODEF1LST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LTH() As String
            Get
                Return ResourceManager.GetString("GENODEF1LTH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LUE() As String
            Get
                Return ResourceManager.GetString("GENODEF1LUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LUK() As String
            Get
                Return ResourceManager.GetString("GENODEF1LUK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LVB() As String
            Get
                Return ResourceManager.GetString("GENODEF1LVB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LWE() As String
            Get
                Return ResourceManager.GetString("GENODEF1LWE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1LZN() As String
            Get
                Return ResourceManager.GetString("GENODEF1LZN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M01() As String
            Get
                Return ResourceManager.GetString("GENODEF1M01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M03() As String
            Get
                Return ResourceManager.GetString("GENODEF1M03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M04() As String
            Get
                Return ResourceManager.GetString("GENODEF1M04", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M05() As String
            Get
                Return ResourceManager.GetString("GENODEF1M05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M06() As String
            Get
                Return ResourceManager.GetString("GENODEF1M06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M07() As String
            Get
                Return ResourceManager.GetString("GENODEF1M07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M08() As String
            Get
                Return ResourceManager.GetString("GENODEF1M08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1M1Y() As String
            Get
                Return ResourceManager.GetString("GENODEF1M1Y", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MAK() As String
            Get
                Return ResourceManager.GetString("GENODEF1MAK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MAL() As String
            Get
                Return ResourceManager.GetString("GENODEF1MAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MAR() As String
            Get
                Return ResourceManager.GetString("GENODEF1MAR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MBG() As String
            Get
                Return ResourceManager.GetString("GENODEF1MBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MD1() As String
            Get
                Return ResourceManager.GetString("GENODEF1MD1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MEI() As String
            Get
                Return ResourceManager.GetString("GENODEF1MEI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MEP() As String
            Get
                Return ResourceManager.GetString("GENODEF1MEP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MGA() As String
            Get
                Return ResourceManager.GetString("GENODEF1MGA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MIB() As String
            Get
                Return ResourceManager.GetString("GENODEF1MIB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MIL() As String
            Get
                Return ResourceManager.GetString("GENODEF1MIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MIR() As String
            Get
                Return ResourceManager.GetString("GENODEF1MIR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MIW() As String
            Get
                Return ResourceManager.GetString("GENODEF1MIW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MKB() As String
            Get
                Return ResourceManager.GetString("GENODEF1MKB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MKO() As String
            Get
                Return ResourceManager.GetString("GENODEF1MKO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MLF() As String
            Get
                Return ResourceManager.GetString("GENODEF1MLF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MLO() As String
            Get
                Return ResourceManager.GetString("GENODEF1MLO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MLV() As String
            Get
                Return ResourceManager.GetString("GENODEF1MLV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MM1() As String
            Get
                Return ResourceManager.GetString("GENODEF1MM1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MML() As String
            Get
                Return ResourceManager.GetString("GENODEF1MML", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MOO() As String
            Get
                Return ResourceManager.GetString("GENODEF1MOO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MRI() As String
            Get
                Return ResourceManager.GetString("GENODEF1MRI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MRZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1MRZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MTG() As String
            Get
                Return ResourceManager.GetString("GENODEF1MTG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MTW() As String
            Get
                Return ResourceManager.GetString("GENODEF1MTW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MU2() As String
            Get
                Return ResourceManager.GetString("GENODEF1MU2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MU4() As String
            Get
                Return ResourceManager.GetString("GENODEF1MU4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MUA() As String
            Get
                Return ResourceManager.GetString("GENODEF1MUA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1MUL() As String
            Get
                Return ResourceManager.GetString("GENODEF1MUL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1N02() As String
            Get
                Return ResourceManager.GetString("GENODEF1N02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1N03() As String
            Get
                Return ResourceManager.GetString("GENODEF1N03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1N08() As String
            Get
                Return ResourceManager.GetString("GENODEF1N08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NBK() As String
            Get
                Return ResourceManager.GetString("GENODEF1NBK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NBU() As String
            Get
                Return ResourceManager.GetString("GENODEF1NBU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ND2() As String
            Get
                Return ResourceManager.GetString("GENODEF1ND2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NDH() As String
            Get
                Return ResourceManager.GetString("GENODEF1NDH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NDL() As String
            Get
                Return ResourceManager.GetString("GENODEF1NDL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NDR() As String
            Get
                Return ResourceManager.GetString("GENODEF1NDR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NDS() As String
            Get
                Return ResourceManager.GetString("GENODEF1NDS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NDT() As String
            Get
                Return ResourceManager.GetString("GENODEF1NDT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NEA() As String
            Get
                Return ResourceManager.GetString("GENODEF1NEA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NEO() As String
            Get
                Return ResourceManager.GetString("GENODEF1NEO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NEV() As String
            Get
                Return ResourceManager.GetString("GENODEF1NEV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NEW() As String
            Get
                Return ResourceManager.GetString("GENODEF1NEW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NGG() As String
            Get
                Return ResourceManager.GetString("GENODEF1NGG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NGS() As String
            Get
                Return ResourceManager.GetString("GENODEF1NGS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NHD() As String
            Get
                Return ResourceManager.GetString("GENODEF1NHD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NHE() As String
            Get
                Return ResourceManager.GetString("GENODEF1NHE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NIN() As String
            Get
                Return ResourceManager.GetString("GENODEF1NIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NKN() As String
            Get
                Return ResourceManager.GetString("GENODEF1NKN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NM1() As String
            Get
                Return ResourceManager.GetString("GENODEF1NM1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NMB() As String
            Get
                Return ResourceManager.GetString("GENODEF1NMB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NMS() As String
            Get
                Return ResourceManager.GetString("GENODEF1NMS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NOE() As String
            Get
                Return ResourceManager.GetString("GENODEF1NOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NOP() As String
            Get
                Return ResourceManager.GetString("GENODEF1NOP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NPP() As String
            Get
                Return ResourceManager.GetString("GENODEF1NPP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NSH() As String
            Get
                Return ResourceManager.GetString("GENODEF1NSH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NST() As String
            Get
                Return ResourceManager.GetString("GENODEF1NST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NSV() As String
            Get
                Return ResourceManager.GetString("GENODEF1NSV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NTO() As String
            Get
                Return ResourceManager.GetString("GENODEF1NTO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NU1() As String
            Get
                Return ResourceManager.GetString("GENODEF1NU1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NUI() As String
            Get
                Return ResourceManager.GetString("GENODEF1NUI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1NUV() As String
            Get
                Return ResourceManager.GetString("GENODEF1NUV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OBD() As String
            Get
                Return ResourceManager.GetString("GENODEF1OBD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OBE() As String
            Get
                Return ResourceManager.GetString("GENODEF1OBE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OBR() As String
            Get
                Return ResourceManager.GetString("GENODEF1OBR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ODZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1ODZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OFF() As String
            Get
                Return ResourceManager.GetString("GENODEF1OFF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OGK() As String
            Get
                Return ResourceManager.GetString("GENODEF1OGK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OHA() As String
            Get
                Return ResourceManager.GetString("GENODEF1OHA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OHC() As String
            Get
                Return ResourceManager.GetString("GENODEF1OHC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OHZ() As String
            Get
                Return ResourceManager.GetString("GENODEF1OHZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OKI() As String
            Get
                Return ResourceManager.GetString("GENODEF1OKI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OL2() As String
            Get
                Return ResourceManager.GetString("GENODEF1OL2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ORF() As String
            Get
                Return ResourceManager.GetString("GENODEF1ORF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1ORT() As String
            Get
                Return ResourceManager.GetString("GENODEF1ORT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OSV() As String
            Get
                Return ResourceManager.GetString("GENODEF1OSV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OWS() As String
            Get
                Return ResourceManager.GetString("GENODEF1OWS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1OYT() As String
            Get
                Return ResourceManager.GetString("GENODEF1OYT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P01() As String
            Get
                Return ResourceManager.GetString("GENODEF1P01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P02() As String
            Get
                Return ResourceManager.GetString("GENODEF1P02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P03() As String
            Get
                Return ResourceManager.GetString("GENODEF1P03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P04() As String
            Get
                Return ResourceManager.GetString("GENODEF1P04", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P05() As String
            Get
                Return ResourceManager.GetString("GENODEF1P05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P06() As String
            Get
                Return ResourceManager.GetString("GENODEF1P06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P07() As String
            Get
                Return ResourceManager.GetString("GENODEF1P07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P08() As String
            Get
                Return ResourceManager.GetString("GENODEF1P08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODEF1P09() As String
            Get
                Return ResourceManager.GetString("GENODEF1P09", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
