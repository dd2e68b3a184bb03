Namespace My.Resources

    Friend Partial Module Resources

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFLDN ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFLDN() As String
            Get
                Return ResourceManager.GetString("COBADEFFLDN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFMAD ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFMAD() As String
            Get
                Return ResourceManager.GetString("COBADEFFMAD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFMIL ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFMIL() As String
            Get
                Return ResourceManager.GetString("COBADEFFMIL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFMOS ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFMOS() As String
            Get
                Return ResourceManager.GetString("COBADEFFMOS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFNYC ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFNYC() As String
            Get
                Return ResourceManager.GetString("COBADEFFNYC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFPAR ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFPAR() As String
            Get
                Return ResourceManager.GetString("COBADEFFPAR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFPRA ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFPRA() As String
            Get
                Return ResourceManager.GetString("COBADEFFPRA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFSGP ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFSGP() As String
            Get
                Return ResourceManager.GetString("COBADEFFSGP", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFSTS ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFSTS() As String
            Get
                Return ResourceManager.GetString("COBADEFFSTS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFVIE ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFVIE() As String
            Get
                Return ResourceManager.GetString("COBADEFFVIE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFXXX() As String
            Get
                Return ResourceManager.GetString("COBADEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEFFZUR ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEFFZUR() As String
            Get
                Return ResourceManager.GetString("COBADEFFZUR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHD001 ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHD001() As String
            Get
                Return ResourceManager.GetString("COBADEHD001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHD044 ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHD044() As String
            Get
                Return ResourceManager.GetString("COBADEHD044", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHD055 ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHD055() As String
            Get
                Return ResourceManager.GetString("COBADEHD055", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHD066 ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHD066() As String
            Get
                Return ResourceManager.GetString("COBADEHD066", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHD077 ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHD077() As String
            Get
                Return ResourceManager.GetString("COBADEHD077", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHD088 ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHD088() As String
            Get
                Return ResourceManager.GetString("COBADEHD088", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHD099 ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHD099() As String
            Get
                Return ResourceManager.GetString("COBADEHD099", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHDXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHDXXX() As String
            Get
                Return ResourceManager.GetString("COBADEHDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COBADEHHXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property COBADEHHXXX() As String
            Get
                Return ResourceManager.GetString("COBADEHHXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COKSDE33XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property COKSDE33XXX() As String
            Get
                Return ResourceManager.GetString("COKSDE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COLSDE33BON ähnelt.
        '''</summary>
        Friend ReadOnly Property COLSDE33BON() As String
            Get
                Return ResourceManager.GetString("COLSDE33BON", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COLSDE33XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property COLSDE33XXX() As String
            Get
                Return ResourceManager.GetString("COLSDE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die COMMDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property COMMDEFFXXX() As String
            Get
                Return ResourceManager.GetString("COMMDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die CPLADE55XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property CPLADE55XXX() As String
            Get
                Return ResourceManager.GetString("CPLADE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die CPLUDES1666 ähnelt.
        '''</summary>
        Friend ReadOnly Property CPLUDES1666() As String
            Get
                Return ResourceManager.GetString("CPLUDES1666", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die CPLUDES1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property CPLUDES1XXX() As String
            Get
                Return ResourceManager.GetString("CPLUDES1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die CRESDE55XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property CRESDE55XXX() As String
            Get
                Return ResourceManager.GetString("CRESDE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die CSDBDE71XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property CSDBDE71XXX() As String
            Get
                Return ResourceManager.GetString("CSDBDE71XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die CSHHDE71XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property CSHHDE71XXX() As String
            Get
                Return ResourceManager.GetString("CSHHDE71XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die CUABDED1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property CUABDED1XXX() As String
            Get
                Return ResourceManager.GetString("CUABDED1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DAAEDEDDXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DAAEDEDDXXX() As String
            Get
                Return ResourceManager.GetString("DAAEDEDDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DABBDEMMXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DABBDEMMXXX() As String
            Get
                Return ResourceManager.GetString("DABBDEMMXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10000000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10000000() As String
            Get
                Return ResourceManager.GetString("DE10000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010010 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010010() As String
            Get
                Return ResourceManager.GetString("DE10010010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010123 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010123() As String
            Get
                Return ResourceManager.GetString("DE10010123", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010178 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010178() As String
            Get
                Return ResourceManager.GetString("DE10010178", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010200 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010200() As String
            Get
                Return ResourceManager.GetString("DE10010200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010300 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010300() As String
            Get
                Return ResourceManager.GetString("DE10010300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010424 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010424() As String
            Get
                Return ResourceManager.GetString("DE10010424", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010500() As String
            Get
                Return ResourceManager.GetString("DE10010500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10010700 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10010700() As String
            Get
                Return ResourceManager.GetString("DE10010700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10011001 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10011001() As String
            Get
                Return ResourceManager.GetString("DE10011001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10014000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10014000() As String
            Get
                Return ResourceManager.GetString("DE10014000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10014001 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10014001() As String
            Get
                Return ResourceManager.GetString("DE10014001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10017997 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10017997() As String
            Get
                Return ResourceManager.GetString("DE10017997", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10018000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10018000() As String
            Get
                Return ResourceManager.GetString("DE10018000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10019000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10019000() As String
            Get
                Return ResourceManager.GetString("DE10019000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10020200 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10020200() As String
            Get
                Return ResourceManager.GetString("DE10020200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10020500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10020500() As String
            Get
                Return ResourceManager.GetString("DE10020500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10020510 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10020510() As String
            Get
                Return ResourceManager.GetString("DE10020510", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10020520 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10020520() As String
            Get
                Return ResourceManager.GetString("DE10020520", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10020890 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10020890() As String
            Get
                Return ResourceManager.GetString("DE10020890", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10030200 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10030200() As String
            Get
                Return ResourceManager.GetString("DE10030200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10030400 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10030400() As String
            Get
                Return ResourceManager.GetString("DE10030400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10030500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10030500() As String
            Get
                Return ResourceManager.GetString("DE10030500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10030600 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10030600() As String
            Get
                Return ResourceManager.GetString("DE10030600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10030700 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10030700() As String
            Get
                Return ResourceManager.GetString("DE10030700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10030730 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10030730() As String
            Get
                Return ResourceManager.GetString("DE10030730", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10031000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10031000() As String
            Get
                Return ResourceManager.GetString("DE10031000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10033300 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10033300() As String
            Get
                Return ResourceManager.GetString("DE10033300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040000() As String
            Get
                Return ResourceManager.GetString("DE10040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040005 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040005() As String
            Get
                Return ResourceManager.GetString("DE10040005", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040010 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040010() As String
            Get
                Return ResourceManager.GetString("DE10040010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040048 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040048() As String
            Get
                Return ResourceManager.GetString("DE10040048", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040060 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040060() As String
            Get
                Return ResourceManager.GetString("DE10040060", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040061 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040061() As String
            Get
                Return ResourceManager.GetString("DE10040061", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040062 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040062() As String
            Get
                Return ResourceManager.GetString("DE10040062", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040063 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040063() As String
            Get
                Return ResourceManager.GetString("DE10040063", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10040085 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10040085() As String
            Get
                Return ResourceManager.GetString("DE10040085", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10045050 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10045050() As String
            Get
                Return ResourceManager.GetString("DE10045050", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10050000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10050000() As String
            Get
                Return ResourceManager.GetString("DE10050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10050020 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10050020() As String
            Get
                Return ResourceManager.GetString("DE10050020", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10050500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10050500() As String
            Get
                Return ResourceManager.GetString("DE10050500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10050999 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10050999() As String
            Get
                Return ResourceManager.GetString("DE10050999", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10060198 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10060198() As String
            Get
                Return ResourceManager.GetString("DE10060198", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10061006 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10061006() As String
            Get
                Return ResourceManager.GetString("DE10061006", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070000() As String
            Get
                Return ResourceManager.GetString("DE10070000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070024 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070024() As String
            Get
                Return ResourceManager.GetString("DE10070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070100 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070100() As String
            Get
                Return ResourceManager.GetString("DE10070100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070124 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070124() As String
            Get
                Return ResourceManager.GetString("DE10070124", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070324 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070324() As String
            Get
                Return ResourceManager.GetString("DE10070324", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070397 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070397() As String
            Get
                Return ResourceManager.GetString("DE10070397", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070398 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070398() As String
            Get
                Return ResourceManager.GetString("DE10070398", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070399 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070399() As String
            Get
                Return ResourceManager.GetString("DE10070399", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10070848 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10070848() As String
            Get
                Return ResourceManager.GetString("DE10070848", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10071324 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10071324() As String
            Get
                Return ResourceManager.GetString("DE10071324", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10072324 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10072324() As String
            Get
                Return ResourceManager.GetString("DE10072324", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10077777 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10077777() As String
            Get
                Return ResourceManager.GetString("DE10077777", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080000() As String
            Get
                Return ResourceManager.GetString("DE10080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080005 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080005() As String
            Get
                Return ResourceManager.GetString("DE10080005", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080006 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080006() As String
            Get
                Return ResourceManager.GetString("DE10080006", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080055 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080055() As String
            Get
                Return ResourceManager.GetString("DE10080055", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080057 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080057() As String
            Get
                Return ResourceManager.GetString("DE10080057", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080085 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080085() As String
            Get
                Return ResourceManager.GetString("DE10080085", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080086 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080086() As String
            Get
                Return ResourceManager.GetString("DE10080086", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080087 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080087() As String
            Get
                Return ResourceManager.GetString("DE10080087", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080088 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080088() As String
            Get
                Return ResourceManager.GetString("DE10080088", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080089 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080089() As String
            Get
                Return ResourceManager.GetString("DE10080089", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10080900 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10080900() As String
            Get
                Return ResourceManager.GetString("DE10080900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10089260 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10089260() As String
            Get
                Return ResourceManager.GetString("DE10089260", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10089999 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10089999() As String
            Get
                Return ResourceManager.GetString("DE10089999", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10090000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10090000() As String
            Get
                Return ResourceManager.GetString("DE10090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10090300 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10090300() As String
            Get
                Return ResourceManager.GetString("DE10090300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10090900 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10090900() As String
            Get
                Return ResourceManager.GetString("DE10090900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10110300 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10110300() As String
            Get
                Return ResourceManager.GetString("DE10110300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10110400 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10110400() As String
            Get
                Return ResourceManager.GetString("DE10110400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10110600 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10110600() As String
            Get
                Return ResourceManager.GetString("DE10110600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10120100 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10120100() As String
            Get
                Return ResourceManager.GetString("DE10120100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10130600 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10130600() As String
            Get
                Return ResourceManager.GetString("DE10130600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10130800 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10130800() As String
            Get
                Return ResourceManager.GetString("DE10130800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10220500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10220500() As String
            Get
                Return ResourceManager.GetString("DE10220500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10220600 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10220600() As String
            Get
                Return ResourceManager.GetString("DE10220600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10310600 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10310600() As String
            Get
                Return ResourceManager.GetString("DE10310600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10310666 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10310666() As String
            Get
                Return ResourceManager.GetString("DE10310666", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE10320700 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE10320700() As String
            Get
                Return ResourceManager.GetString("DE10320700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE11010100 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE11010100() As String
            Get
                Return ResourceManager.GetString("DE11010100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE11010101 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE11010101() As String
            Get
                Return ResourceManager.GetString("DE11010101", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE11010111 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE11010111() As String
            Get
                Return ResourceManager.GetString("DE11010111", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12016836 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12016836() As String
            Get
                Return ResourceManager.GetString("DE12016836", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12030000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12030000() As String
            Get
                Return ResourceManager.GetString("DE12030000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12030900 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12030900() As String
            Get
                Return ResourceManager.GetString("DE12030900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12040000() As String
            Get
                Return ResourceManager.GetString("DE12040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12050555 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12050555() As String
            Get
                Return ResourceManager.GetString("DE12050555", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12060000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12060000() As String
            Get
                Return ResourceManager.GetString("DE12060000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12070000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12070000() As String
            Get
                Return ResourceManager.GetString("DE12070000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12070024 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12070024() As String
            Get
                Return ResourceManager.GetString("DE12070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12070070 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12070070() As String
            Get
                Return ResourceManager.GetString("DE12070070", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12070088 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12070088() As String
            Get
                Return ResourceManager.GetString("DE12070088", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12070400 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12070400() As String
            Get
                Return ResourceManager.GetString("DE12070400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12070424 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12070424() As String
            Get
                Return ResourceManager.GetString("DE12070424", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12080000() As String
            Get
                Return ResourceManager.GetString("DE12080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE12096597 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE12096597() As String
            Get
                Return ResourceManager.GetString("DE12096597", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13000000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13000000() As String
            Get
                Return ResourceManager.GetString("DE13000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13040000() As String
            Get
                Return ResourceManager.GetString("DE13040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13050000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13050000() As String
            Get
                Return ResourceManager.GetString("DE13050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13051042 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13051042() As String
            Get
                Return ResourceManager.GetString("DE13051042", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13061008 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13061008() As String
            Get
                Return ResourceManager.GetString("DE13061008", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13061078 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13061078() As String
            Get
                Return ResourceManager.GetString("DE13061078", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13061088 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13061088() As String
            Get
                Return ResourceManager.GetString("DE13061088", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13061128 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13061128() As String
            Get
                Return ResourceManager.GetString("DE13061128", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13070000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13070000() As String
            Get
                Return ResourceManager.GetString("DE13070000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13070024 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13070024() As String
            Get
                Return ResourceManager.GetString("DE13070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13070405 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13070405() As String
            Get
                Return ResourceManager.GetString("DE13070405", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13070424 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13070424() As String
            Get
                Return ResourceManager.GetString("DE13070424", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13080000() As String
            Get
                Return ResourceManager.GetString("DE13080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13090000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13090000() As String
            Get
                Return ResourceManager.GetString("DE13090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13091054 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13091054() As String
            Get
                Return ResourceManager.GetString("DE13091054", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE13091084 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE13091084() As String
            Get
                Return ResourceManager.GetString("DE13091084", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14040000() As String
            Get
                Return ResourceManager.GetString("DE14040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14051000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14051000() As String
            Get
                Return ResourceManager.GetString("DE14051000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14051362 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14051362() As String
            Get
                Return ResourceManager.GetString("DE14051362", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14051462 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14051462() As String
            Get
                Return ResourceManager.GetString("DE14051462", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14052000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14052000() As String
            Get
                Return ResourceManager.GetString("DE14052000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14061308 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14061308() As String
            Get
                Return ResourceManager.GetString("DE14061308", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14061438 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14061438() As String
            Get
                Return ResourceManager.GetString("DE14061438", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14080000() As String
            Get
                Return ResourceManager.GetString("DE14080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14080011 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14080011() As String
            Get
                Return ResourceManager.GetString("DE14080011", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE14091464 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE14091464() As String
            Get
                Return ResourceManager.GetString("DE14091464", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15000000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15000000() As String
            Get
                Return ResourceManager.GetString("DE15000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15040068 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15040068() As String
            Get
                Return ResourceManager.GetString("DE15040068", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15050100 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15050100() As String
            Get
                Return ResourceManager.GetString("DE15050100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15050200 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15050200() As String
            Get
                Return ResourceManager.GetString("DE15050200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15050400 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15050400() As String
            Get
                Return ResourceManager.GetString("DE15050400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15050500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15050500() As String
            Get
                Return ResourceManager.GetString("DE15050500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15051732 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15051732() As String
            Get
                Return ResourceManager.GetString("DE15051732", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15061618 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15061618() As String
            Get
                Return ResourceManager.GetString("DE15061618", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15061638 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15061638() As String
            Get
                Return ResourceManager.GetString("DE15061638", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15061698 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15061698() As String
            Get
                Return ResourceManager.GetString("DE15061698", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15080000() As String
            Get
                Return ResourceManager.GetString("DE15080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15091674 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15091674() As String
            Get
                Return ResourceManager.GetString("DE15091674", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE15091704 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE15091704() As String
            Get
                Return ResourceManager.GetString("DE15091704", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16010300 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16010300() As String
            Get
                Return ResourceManager.GetString("DE16010300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16020086 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16020086() As String
            Get
                Return ResourceManager.GetString("DE16020086", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16040000() As String
            Get
                Return ResourceManager.GetString("DE16040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16050000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16050000() As String
            Get
                Return ResourceManager.GetString("DE16050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16050101 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16050101() As String
            Get
                Return ResourceManager.GetString("DE16050101", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16050202 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16050202() As String
            Get
                Return ResourceManager.GetString("DE16050202", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16050500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16050500() As String
            Get
                Return ResourceManager.GetString("DE16050500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16060122 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16060122() As String
            Get
                Return ResourceManager.GetString("DE16060122", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16061938 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16061938() As String
            Get
                Return ResourceManager.GetString("DE16061938", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16062008 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16062008() As String
            Get
                Return ResourceManager.GetString("DE16062008", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16062073 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16062073() As String
            Get
                Return ResourceManager.GetString("DE16062073", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16080000() As String
            Get
                Return ResourceManager.GetString("DE16080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE16091994 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE16091994() As String
            Get
                Return ResourceManager.GetString("DE16091994", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17020086 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17020086() As String
            Get
                Return ResourceManager.GetString("DE17020086", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17040000() As String
            Get
                Return ResourceManager.GetString("DE17040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17052000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17052000() As String
            Get
                Return ResourceManager.GetString("DE17052000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17052302 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17052302() As String
            Get
                Return ResourceManager.GetString("DE17052302", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17054040 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17054040() As String
            Get
                Return ResourceManager.GetString("DE17054040", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17055050 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17055050() As String
            Get
                Return ResourceManager.GetString("DE17055050", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17056060 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17056060() As String
            Get
                Return ResourceManager.GetString("DE17056060", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17062428 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17062428() As String
            Get
                Return ResourceManager.GetString("DE17062428", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17080000() As String
            Get
                Return ResourceManager.GetString("DE17080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE17092404 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE17092404() As String
            Get
                Return ResourceManager.GetString("DE17092404", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18020086 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18020086() As String
            Get
                Return ResourceManager.GetString("DE18020086", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18040000() As String
            Get
                Return ResourceManager.GetString("DE18040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18050000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18050000() As String
            Get
                Return ResourceManager.GetString("DE18050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18051000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18051000() As String
            Get
                Return ResourceManager.GetString("DE18051000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18055000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18055000() As String
            Get
                Return ResourceManager.GetString("DE18055000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18062678 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18062678() As String
            Get
                Return ResourceManager.GetString("DE18062678", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18062758 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18062758() As String
            Get
                Return ResourceManager.GetString("DE18062758", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18080000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18080000() As String
            Get
                Return ResourceManager.GetString("DE18080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18092684 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18092684() As String
            Get
                Return ResourceManager.GetString("DE18092684", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE18092744 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE18092744() As String
            Get
                Return ResourceManager.GetString("DE18092744", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20000000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20000000() As String
            Get
                Return ResourceManager.GetString("DE20000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20010020 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20010020() As String
            Get
                Return ResourceManager.GetString("DE20010020", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20010424 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20010424() As String
            Get
                Return ResourceManager.GetString("DE20010424", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20020200 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20020200() As String
            Get
                Return ResourceManager.GetString("DE20020200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20020500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20020500() As String
            Get
                Return ResourceManager.GetString("DE20020500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20020900 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20020900() As String
            Get
                Return ResourceManager.GetString("DE20020900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20030000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20030000() As String
            Get
                Return ResourceManager.GetString("DE20030000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20030133 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20030133() As String
            Get
                Return ResourceManager.GetString("DE20030133", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20030300 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20030300() As String
            Get
                Return ResourceManager.GetString("DE20030300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20030301 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20030301() As String
            Get
                Return ResourceManager.GetString("DE20030301", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20030400 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20030400() As String
            Get
                Return ResourceManager.GetString("DE20030400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20030600 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20030600() As String
            Get
                Return ResourceManager.GetString("DE20030600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20030700 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20030700() As String
            Get
                Return ResourceManager.GetString("DE20030700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040000() As String
            Get
                Return ResourceManager.GetString("DE20040000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040005 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040005() As String
            Get
                Return ResourceManager.GetString("DE20040005", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040020 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040020() As String
            Get
                Return ResourceManager.GetString("DE20040020", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040040 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040040() As String
            Get
                Return ResourceManager.GetString("DE20040040", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040048 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040048() As String
            Get
                Return ResourceManager.GetString("DE20040048", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040050 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040050() As String
            Get
                Return ResourceManager.GetString("DE20040050", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040060 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040060() As String
            Get
                Return ResourceManager.GetString("DE20040060", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040061 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040061() As String
            Get
                Return ResourceManager.GetString("DE20040061", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040062 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040062() As String
            Get
                Return ResourceManager.GetString("DE20040062", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20040063 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20040063() As String
            Get
                Return ResourceManager.GetString("DE20040063", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041111 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041111() As String
            Get
                Return ResourceManager.GetString("DE20041111", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041133 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041133() As String
            Get
                Return ResourceManager.GetString("DE20041133", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041144 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041144() As String
            Get
                Return ResourceManager.GetString("DE20041144", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041155 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041155() As String
            Get
                Return ResourceManager.GetString("DE20041155", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041166 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041166() As String
            Get
                Return ResourceManager.GetString("DE20041166", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041177 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041177() As String
            Get
                Return ResourceManager.GetString("DE20041177", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041188 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041188() As String
            Get
                Return ResourceManager.GetString("DE20041188", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20041199 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20041199() As String
            Get
                Return ResourceManager.GetString("DE20041199", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20050000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20050000() As String
            Get
                Return ResourceManager.GetString("DE20050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20050550 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20050550() As String
            Get
                Return ResourceManager.GetString("DE20050550", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20060000 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20060000() As String
            Get
                Return ResourceManager.GetString("DE20060000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069111 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069111() As String
            Get
                Return ResourceManager.GetString("DE20069111", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069125 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069125() As String
            Get
                Return ResourceManager.GetString("DE20069125", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069130 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069130() As String
            Get
                Return ResourceManager.GetString("DE20069130", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069144 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069144() As String
            Get
                Return ResourceManager.GetString("DE20069144", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069177 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069177() As String
            Get
                Return ResourceManager.GetString("DE20069177", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069232 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069232() As String
            Get
                Return ResourceManager.GetString("DE20069232", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069641 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069641() As String
            Get
                Return ResourceManager.GetString("DE20069641", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069780 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069780() As String
            Get
                Return ResourceManager.GetString("DE20069780", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069782 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069782() As String
            Get
                Return ResourceManager.GetString("DE20069782", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069786 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069786() As String
            Get
                Return ResourceManager.GetString("DE20069786", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069800 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069800() As String
            Get
                Return ResourceManager.GetString("DE20069800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069812 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069812() As String
            Get
                Return ResourceManager.GetString("DE20069812", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069815 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069815() As String
            Get
                Return ResourceManager.GetString("DE20069815", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069861 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069861() As String
            Get
                Return ResourceManager.GetString("DE20069861", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069882 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069882() As String
            Get
                Return ResourceManager.GetString("DE20069882", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069965 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069965() As String
            Get
                Return ResourceManager.GetString("DE20069965", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DE20069989 ähnelt.
        '''</summary>
        Friend ReadOnly Property DE20069989() As String
            Get
                Return ResourceManager.GetString("DE20069989", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
