Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1SBB ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1SBB() As String
            Get
                Return ResourceManager.GetString("GENODES1SBB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1SBG ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1SBG() As String
            Get
                Return ResourceManager.GetString("GENODES1SBG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1SCA ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1SCA() As String
            Get
                Return ResourceManager.GetString("GENODES1SCA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1SHA ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1SHA() As String
            Get
                Return ResourceManager.GetString("GENODES1SHA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1SLA ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1SLA() As String
            Get
                Return ResourceManager.GetString("GENODES1SLA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1SLG ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1SLG() As String
            Get
                Return ResourceManager.GetString("GENODES1SLG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1STW ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1STW() As String
            Get
                Return ResourceManager.GetString("GENODES1STW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1TAI ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1TAI() As String
            Get
                Return ResourceManager.GetString("GENODES1TAI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1TEC ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1TEC() As String
            Get
                Return ResourceManager.GetString("GENODES1TEC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1TET ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1TET() As String
            Get
                Return ResourceManager.GetString("GENODES1TET", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1TRO ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1TRO() As String
            Get
                Return ResourceManager.GetString("GENODES1TRO", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1TUE ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1TUE() As String
            Get
                Return ResourceManager.GetString("GENODES1TUE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1TUN ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1TUN() As String
            Get
                Return ResourceManager.GetString("GENODES1TUN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1TUT ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1TUT() As String
            Get
                Return ResourceManager.GetString("GENODES1TUT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1UHL ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1UHL() As String
            Get
                Return ResourceManager.GetString("GENODES1UHL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1URB ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1URB() As String
            Get
                Return ResourceManager.GetString("GENODES1URB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1UTV ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1UTV() As String
            Get
                Return ResourceManager.GetString("GENODES1UTV", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VAH ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VAH() As String
            Get
                Return ResourceManager.GetString("GENODES1VAH", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VAI ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VAI() As String
            Get
                Return ResourceManager.GetString("GENODES1VAI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VBB ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VBB() As String
            Get
                Return ResourceManager.GetString("GENODES1VBB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VBG ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VBG() As String
            Get
                Return ResourceManager.GetString("GENODES1VBG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VBH ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VBH() As String
            Get
                Return ResourceManager.GetString("GENODES1VBH", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VBK ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VBK() As String
            Get
                Return ResourceManager.GetString("GENODES1VBK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VBL ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VBL() As String
            Get
                Return ResourceManager.GetString("GENODES1VBL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VBP ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VBP() As String
            Get
                Return ResourceManager.GetString("GENODES1VBP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VBR ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VBR() As String
            Get
                Return ResourceManager.GetString("GENODES1VBR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VDL ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VDL() As String
            Get
                Return ResourceManager.GetString("GENODES1VDL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VDS ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VDS() As String
            Get
                Return ResourceManager.GetString("GENODES1VDS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VFN ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VFN() As String
            Get
                Return ResourceManager.GetString("GENODES1VFN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VFT ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VFT() As String
            Get
                Return ResourceManager.GetString("GENODES1VFT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VGD ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VGD() As String
            Get
                Return ResourceManager.GetString("GENODES1VGD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VGP ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VGP() As String
            Get
                Return ResourceManager.GetString("GENODES1VGP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VHL ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VHL() As String
            Get
                Return ResourceManager.GetString("GENODES1VHL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VHN ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VHN() As String
            Get
                Return ResourceManager.GetString("GENODES1VHN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VHZ ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VHZ() As String
            Get
                Return ResourceManager.GetString("GENODES1VHZ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VLS ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VLS() As String
            Get
                Return ResourceManager.GetString("GENODES1VLS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VMN ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VMN() As String
            Get
                Return ResourceManager.GetString("GENODES1VMN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VMO ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VMO() As String
            Get
                Return ResourceManager.GetString("GENODES1VMO", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VMT ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VMT() As String
            Get
                Return ResourceManager.GetString("GENODES1VMT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VOS ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VOS() As String
            Get
                Return ResourceManager.GetString("GENODES1VOS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VRR ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VRR() As String
            Get
                Return ResourceManager.GetString("GENODES1VRR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VRW ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VRW() As String
            Get
                Return ResourceManager.GetString("GENODES1VRW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VVT ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VVT() As String
            Get
                Return ResourceManager.GetString("GENODES1VVT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VWG ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VWG() As String
            Get
                Return ResourceManager.GetString("GENODES1VWG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1VWN ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1VWN() As String
            Get
                Return ResourceManager.GetString("GENODES1VWN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WAN ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WAN() As String
            Get
                Return ResourceManager.GetString("GENODES1WAN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WAR ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WAR() As String
            Get
                Return ResourceManager.GetString("GENODES1WAR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WBB ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WBB() As String
            Get
                Return ResourceManager.GetString("GENODES1WBB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WEL ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WEL() As String
            Get
                Return ResourceManager.GetString("GENODES1WEL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WES ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WES() As String
            Get
                Return ResourceManager.GetString("GENODES1WES", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WIM ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WIM() As String
            Get
                Return ResourceManager.GetString("GENODES1WIM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WLB ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WLB() As String
            Get
                Return ResourceManager.GetString("GENODES1WLB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WLF ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WLF() As String
            Get
                Return ResourceManager.GetString("GENODES1WLF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1WNS ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1WNS() As String
            Get
                Return ResourceManager.GetString("GENODES1WNS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODES1ZUF ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODES1ZUF() As String
            Get
                Return ResourceManager.GetString("GENODES1ZUF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODESGXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODESGXXX() As String
            Get
                Return ResourceManager.GetString("GENODESGXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GENODESTXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GENODESTXXX() As String
            Get
                Return ResourceManager.GetString("GENODESTXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GGABDE31XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GGABDE31XXX() As String
            Get
                Return ResourceManager.GetString("GGABDE31XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GMGGDE51XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GMGGDE51XXX() As String
            Get
                Return ResourceManager.GetString("GMGGDE51XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GOGODEH1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GOGODEH1XXX() As String
            Get
                Return ResourceManager.GetString("GOGODEH1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GOLDDEFBXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GOLDDEFBXXX() As String
            Get
                Return ResourceManager.GetString("GOLDDEFBXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GOLDDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GOLDDEFFXXX() As String
            Get
                Return ResourceManager.GetString("GOLDDEFFXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GOPSDE6G612 ähnelt.
        '''</summary>
        Friend ReadOnly Property GOPSDE6G612() As String
            Get
                Return ResourceManager.GetString("GOPSDE6G612", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GOPSDE6GXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GOPSDE6GXXX() As String
            Get
                Return ResourceManager.GetString("GOPSDE6GXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die GREBDEH1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property GREBDEH1XXX() As String
            Get
                Return ResourceManager.GetString("GREBDEH1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HALLDE2HXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HALLDE2HXXX() As String
            Get
                Return ResourceManager.GetString("HALLDE2HXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HASPDEHHXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HASPDEHHXXX() As String
            Get
                Return ResourceManager.GetString("HASPDEHHXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HAUKDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HAUKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("HAUKDEFFXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HCSEDEF1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HCSEDEF1XXX() As String
            Get
                Return ResourceManager.GetString("HCSEDEF1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HEISDE66XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HEISDE66XXX() As String
            Get
                Return ResourceManager.GetString("HEISDE66XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1822 ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1822() As String
            Get
                Return ResourceManager.GetString("HELADEF1822", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1ALT ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1ALT() As String
            Get
                Return ResourceManager.GetString("HELADEF1ALT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1BAT ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1BAT() As String
            Get
                Return ResourceManager.GetString("HELADEF1BAT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1BEN ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1BEN() As String
            Get
                Return ResourceManager.GetString("HELADEF1BEN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1BOR ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1BOR() As String
            Get
                Return ResourceManager.GetString("HELADEF1BOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1DAS ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1DAS() As String
            Get
                Return ResourceManager.GetString("HELADEF1DAS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1DIE ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1DIE() As String
            Get
                Return ResourceManager.GetString("HELADEF1DIE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1DIL ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1DIL() As String
            Get
                Return ResourceManager.GetString("HELADEF1DIL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1EIC ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1EIC() As String
            Get
                Return ResourceManager.GetString("HELADEF1EIC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1ERB ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1ERB() As String
            Get
                Return ResourceManager.GetString("HELADEF1ERB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1ESW ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1ESW() As String
            Get
                Return ResourceManager.GetString("HELADEF1ESW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1FDS ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1FDS() As String
            Get
                Return ResourceManager.GetString("HELADEF1FDS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1FEL ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1FEL() As String
            Get
                Return ResourceManager.GetString("HELADEF1FEL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1FRI ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1FRI() As String
            Get
                Return ResourceManager.GetString("HELADEF1FRI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1GEL ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1GEL() As String
            Get
                Return ResourceManager.GetString("HELADEF1GEL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1GER ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1GER() As String
            Get
                Return ResourceManager.GetString("HELADEF1GER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1GRE ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1GRE() As String
            Get
                Return ResourceManager.GetString("HELADEF1GRE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1GRG ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1GRG() As String
            Get
                Return ResourceManager.GetString("HELADEF1GRG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1GRU ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1GRU() As String
            Get
                Return ResourceManager.GetString("HELADEF1GRU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1GTH ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1GTH() As String
            Get
                Return ResourceManager.GetString("HELADEF1GTH", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1HAN ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1HAN() As String
            Get
                Return ResourceManager.GetString("HELADEF1HAN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1HEP ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1HEP() As String
            Get
                Return ResourceManager.GetString("HELADEF1HEP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1HER ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1HER() As String
            Get
                Return ResourceManager.GetString("HELADEF1HER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1HIL ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1HIL() As String
            Get
                Return ResourceManager.GetString("HELADEF1HIL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1ILK ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1ILK() As String
            Get
                Return ResourceManager.GetString("HELADEF1ILK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1JEN ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1JEN() As String
            Get
                Return ResourceManager.GetString("HELADEF1JEN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1KAS ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1KAS() As String
            Get
                Return ResourceManager.GetString("HELADEF1KAS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1KOR ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1KOR() As String
            Get
                Return ResourceManager.GetString("HELADEF1KOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1KYF ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1KYF() As String
            Get
                Return ResourceManager.GetString("HELADEF1KYF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1LAU ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1LAU() As String
            Get
                Return ResourceManager.GetString("HELADEF1LAU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1LIM ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1LIM() As String
            Get
                Return ResourceManager.GetString("HELADEF1LIM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1MAR ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1MAR() As String
            Get
                Return ResourceManager.GetString("HELADEF1MAR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1MEG ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1MEG() As String
            Get
                Return ResourceManager.GetString("HELADEF1MEG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1MUE ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1MUE() As String
            Get
                Return ResourceManager.GetString("HELADEF1MUE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1NOR ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1NOR() As String
            Get
                Return ResourceManager.GetString("HELADEF1NOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1OFF ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1OFF() As String
            Get
                Return ResourceManager.GetString("HELADEF1OFF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1RRS ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1RRS() As String
            Get
                Return ResourceManager.GetString("HELADEF1RRS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1SAR ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1SAR() As String
            Get
                Return ResourceManager.GetString("HELADEF1SAR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1SLS ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1SLS() As String
            Get
                Return ResourceManager.GetString("HELADEF1SLS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1SLU ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1SLU() As String
            Get
                Return ResourceManager.GetString("HELADEF1SLU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1SOK ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1SOK() As String
            Get
                Return ResourceManager.GetString("HELADEF1SOK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1SON ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1SON() As String
            Get
                Return ResourceManager.GetString("HELADEF1SON", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1SWA ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1SWA() As String
            Get
                Return ResourceManager.GetString("HELADEF1SWA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1TSK ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1TSK() As String
            Get
                Return ResourceManager.GetString("HELADEF1TSK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1WAK ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1WAK() As String
            Get
                Return ResourceManager.GetString("HELADEF1WAK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1WEI ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1WEI() As String
            Get
                Return ResourceManager.GetString("HELADEF1WEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1WEM ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1WEM() As String
            Get
                Return ResourceManager.GetString("HELADEF1WEM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEF1WET ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEF1WET() As String
            Get
                Return ResourceManager.GetString("HELADEF1WET", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEFF508 ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEFF508() As String
            Get
                Return ResourceManager.GetString("HELADEFF508", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEFF520 ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEFF520() As String
            Get
                Return ResourceManager.GetString("HELADEFF520", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEFF820 ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEFF820() As String
            Get
                Return ResourceManager.GetString("HELADEFF820", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HELADEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HELADEFFXXX() As String
            Get
                Return ResourceManager.GetString("HELADEFFXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HERZDEM1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HERZDEM1XXX() As String
            Get
                Return ResourceManager.GetString("HERZDEM1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HOEBDE61XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HOEBDE61XXX() As String
            Get
                Return ResourceManager.GetString("HOEBDE61XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HOLVDEB1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HOLVDEB1XXX() As String
            Get
                Return ResourceManager.GetString("HOLVDEB1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HSHNDEHH230 ähnelt.
        '''</summary>
        Friend ReadOnly Property HSHNDEHH230() As String
            Get
                Return ResourceManager.GetString("HSHNDEHH230", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HSHNDEHHXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HSHNDEHHXXX() As String
            Get
                Return ResourceManager.GetString("HSHNDEHHXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HSTBDEHHXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HSTBDEHHXXX() As String
            Get
                Return ResourceManager.GetString("HSTBDEHHXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HVBKDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HVBKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("HVBKDEFFXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM065 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM065() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM065", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM098 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM098() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM098", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM236 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM236() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM236", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM255 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM255() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM255", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM259 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM259() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM259", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM263 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM263() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM263", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM271 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM271() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM271", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM272 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM272() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM272", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM289 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM289() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM289", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM300 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM300() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM300", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM344 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM344() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM344", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM357 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM357() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM357", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM360 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM360() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM360", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM374 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM374() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM374", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM401 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM401() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM401", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM402 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM402() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM402", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM405 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM405() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM405", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM406 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM406() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM406", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM407 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM407() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM407", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM408 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM408() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM408", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM410 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM410() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM410", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM411 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM411() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM411", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM412 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM412() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM412", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM414 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM414() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM414", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM415 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM415() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM415", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM417 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM417() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM417", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM418 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM418() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM418", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM419 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM419() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM419", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM424 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM424() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM424", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM426 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM426() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM426", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM427 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM427() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM427", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM428 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM428() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM428", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM429 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM429() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM429", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM430 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM430() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM430", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM432 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM432() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM432", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM433 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM433() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM433", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM436 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM436() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM436", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM437 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM437() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM437", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM438 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM438() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM438", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM440 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM440() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM440", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM441 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM441() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM441", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM445 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM445() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM445", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM447 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM447() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM447", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM448 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM448() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM448", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM451 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM451() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM451", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM452 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM452() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM452", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM453 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM453() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM453", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM454 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM454() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM454", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM455 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM455() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM455", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM457 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM457() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM457", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM458 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM458() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM458", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM460 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM460() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM460", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM461 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM461() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM461", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM462 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM462() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM462", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM463 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM463() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM463", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM466 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM466() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM466", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM467 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM467() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM467", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM468 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM468() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM468", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM470 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM470() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM470", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM471 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM471() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM471", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM472 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM472() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM472", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM473 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM473() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM473", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM475 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM475() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM475", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM478 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM478() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM478", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM479 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM479() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM479", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM480 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM480() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM480", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM481 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM481() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM481", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM482 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM482() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM482", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM483 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM483() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM483", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM484 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM484() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM484", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM485 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM485() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM485", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM486 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM486() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM486", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM487 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM487() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM487", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM488 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM488() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM488", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM489 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM489() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM489", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM495 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM495() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM495", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM496 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM496() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM496", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM497 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM497() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM497", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM498 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM498() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM498", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM515 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM515() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM515", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM567 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM567() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM567", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM570 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM570() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM570", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM588 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM588() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM588", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM590 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM590() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM590", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM591 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM591() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM591", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM620 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM620() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM620", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM629 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM629() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM629", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM632 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM632() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM632", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM643 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM643() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM643", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM644 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM644() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM644", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM654 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM654() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM654", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM664 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM664() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM664", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM665 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM665() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM665", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM666 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM666() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM666", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM675 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM675() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM675", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM804 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM804() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM804", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM808 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM808() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM808", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM809 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM809() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM809", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM824 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM824() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM824", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM838 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM838() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM838", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
