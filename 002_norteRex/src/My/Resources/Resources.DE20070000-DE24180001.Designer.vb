Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE20070000() As String
            Get
                Return ResourceManager.GetString("DE20070000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20070024() As String
            Get
                Return ResourceManager.GetString("DE20070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20070404() As String
            Get
                Return ResourceManager.GetString("DE20070404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20070424() As String
            Get
                Return ResourceManager.GetString("DE20070424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080000() As String
            Get
                Return ResourceManager.GetString("DE20080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080055() As String
            Get
                Return ResourceManager.GetString("DE20080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080057() As String
            Get
                Return ResourceManager.GetString("DE20080057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080085() As String
            Get
                Return ResourceManager.GetString("DE20080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080086() As String
            Get
                Return ResourceManager.GetString("DE20080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080087() As String
            Get
                Return ResourceManager.GetString("DE20080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080088() As String
            Get
                Return ResourceManager.GetString("DE20080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080089() As String
            Get
                Return ResourceManager.GetString("DE20080089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080091() As String
            Get
                Return ResourceManager.GetString("DE20080091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080092() As String
            Get
                Return ResourceManager.GetString("DE20080092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080093() As String
            Get
                Return ResourceManager.GetString("DE20080093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080094() As String
            Get
                Return ResourceManager.GetString("DE20080094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20080095() As String
            Get
                Return ResourceManager.GetString("DE20080095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20089200() As String
            Get
                Return ResourceManager.GetString("DE20089200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20090400() As String
            Get
                Return ResourceManager.GetString("DE20090400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20090700() As String
            Get
                Return ResourceManager.GetString("DE20090700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20090745() As String
            Get
                Return ResourceManager.GetString("DE20090745", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20090900() As String
            Get
                Return ResourceManager.GetString("DE20090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20110022() As String
            Get
                Return ResourceManager.GetString("DE20110022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20110700() As String
            Get
                Return ResourceManager.GetString("DE20110700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20110800() As String
            Get
                Return ResourceManager.GetString("DE20110800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20120000() As String
            Get
                Return ResourceManager.GetString("DE20120000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20120100() As String
            Get
                Return ResourceManager.GetString("DE20120100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20120200() As String
            Get
                Return ResourceManager.GetString("DE20120200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20120400() As String
            Get
                Return ResourceManager.GetString("DE20120400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20120520() As String
            Get
                Return ResourceManager.GetString("DE20120520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20120600() As String
            Get
                Return ResourceManager.GetString("DE20120600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20120700() As String
            Get
                Return ResourceManager.GetString("DE20120700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20130400() As String
            Get
                Return ResourceManager.GetString("DE20130400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20130600() As String
            Get
                Return ResourceManager.GetString("DE20130600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20133300() As String
            Get
                Return ResourceManager.GetString("DE20133300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20190003() As String
            Get
                Return ResourceManager.GetString("DE20190003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20190077() As String
            Get
                Return ResourceManager.GetString("DE20190077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20190109() As String
            Get
                Return ResourceManager.GetString("DE20190109", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20190206() As String
            Get
                Return ResourceManager.GetString("DE20190206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20190301() As String
            Get
                Return ResourceManager.GetString("DE20190301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20190800() As String
            Get
                Return ResourceManager.GetString("DE20190800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20210200() As String
            Get
                Return ResourceManager.GetString("DE20210200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20210300() As String
            Get
                Return ResourceManager.GetString("DE20210300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20220100() As String
            Get
                Return ResourceManager.GetString("DE20220100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20220800() As String
            Get
                Return ResourceManager.GetString("DE20220800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20230300() As String
            Get
                Return ResourceManager.GetString("DE20230300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20230600() As String
            Get
                Return ResourceManager.GetString("DE20230600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20230800() As String
            Get
                Return ResourceManager.GetString("DE20230800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20310300() As String
            Get
                Return ResourceManager.GetString("DE20310300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20690500() As String
            Get
                Return ResourceManager.GetString("DE20690500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730001() As String
            Get
                Return ResourceManager.GetString("DE20730001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730002() As String
            Get
                Return ResourceManager.GetString("DE20730002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730003() As String
            Get
                Return ResourceManager.GetString("DE20730003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730004() As String
            Get
                Return ResourceManager.GetString("DE20730004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730005() As String
            Get
                Return ResourceManager.GetString("DE20730005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730006() As String
            Get
                Return ResourceManager.GetString("DE20730006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730007() As String
            Get
                Return ResourceManager.GetString("DE20730007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730008() As String
            Get
                Return ResourceManager.GetString("DE20730008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730009() As String
            Get
                Return ResourceManager.GetString("DE20730009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730010() As String
            Get
                Return ResourceManager.GetString("DE20730010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730011() As String
            Get
                Return ResourceManager.GetString("DE20730011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730012() As String
            Get
                Return ResourceManager.GetString("DE20730012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730013() As String
            Get
                Return ResourceManager.GetString("DE20730013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730014() As String
            Get
                Return ResourceManager.GetString("DE20730014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730015() As String
            Get
                Return ResourceManager.GetString("DE20730015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730016() As String
            Get
                Return ResourceManager.GetString("DE20730016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730017() As String
            Get
                Return ResourceManager.GetString("DE20730017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730018() As String
            Get
                Return ResourceManager.GetString("DE20730018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730019() As String
            Get
                Return ResourceManager.GetString("DE20730019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730020() As String
            Get
                Return ResourceManager.GetString("DE20730020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730021() As String
            Get
                Return ResourceManager.GetString("DE20730021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730022() As String
            Get
                Return ResourceManager.GetString("DE20730022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730023() As String
            Get
                Return ResourceManager.GetString("DE20730023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730024() As String
            Get
                Return ResourceManager.GetString("DE20730024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730025() As String
            Get
                Return ResourceManager.GetString("DE20730025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730026() As String
            Get
                Return ResourceManager.GetString("DE20730026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730027() As String
            Get
                Return ResourceManager.GetString("DE20730027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730028() As String
            Get
                Return ResourceManager.GetString("DE20730028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730029() As String
            Get
                Return ResourceManager.GetString("DE20730029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730030() As String
            Get
                Return ResourceManager.GetString("DE20730030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730031() As String
            Get
                Return ResourceManager.GetString("DE20730031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730032() As String
            Get
                Return ResourceManager.GetString("DE20730032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730033() As String
            Get
                Return ResourceManager.GetString("DE20730033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730034() As String
            Get
                Return ResourceManager.GetString("DE20730034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730035() As String
            Get
                Return ResourceManager.GetString("DE20730035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730036() As String
            Get
                Return ResourceManager.GetString("DE20730036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730037() As String
            Get
                Return ResourceManager.GetString("DE20730037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730038() As String
            Get
                Return ResourceManager.GetString("DE20730038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730039() As String
            Get
                Return ResourceManager.GetString("DE20730039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730040() As String
            Get
                Return ResourceManager.GetString("DE20730040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730041() As String
            Get
                Return ResourceManager.GetString("DE20730041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730042() As String
            Get
                Return ResourceManager.GetString("DE20730042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730043() As String
            Get
                Return ResourceManager.GetString("DE20730043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730044() As String
            Get
                Return ResourceManager.GetString("DE20730044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730045() As String
            Get
                Return ResourceManager.GetString("DE20730045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730046() As String
            Get
                Return ResourceManager.GetString("DE20730046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730047() As String
            Get
                Return ResourceManager.GetString("DE20730047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730048() As String
            Get
                Return ResourceManager.GetString("DE20730048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730049() As String
            Get
                Return ResourceManager.GetString("DE20730049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730050() As String
            Get
                Return ResourceManager.GetString("DE20730050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730052() As String
            Get
                Return ResourceManager.GetString("DE20730052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730055() As String
            Get
                Return ResourceManager.GetString("DE20730055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730056() As String
            Get
                Return ResourceManager.GetString("DE20730056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730057() As String
            Get
                Return ResourceManager.GetString("DE20730057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730058() As String
            Get
                Return ResourceManager.GetString("DE20730058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730059() As String
            Get
                Return ResourceManager.GetString("DE20730059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730060() As String
            Get
                Return ResourceManager.GetString("DE20730060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730061() As String
            Get
                Return ResourceManager.GetString("DE20730061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730062() As String
            Get
                Return ResourceManager.GetString("DE20730062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730063() As String
            Get
                Return ResourceManager.GetString("DE20730063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730064() As String
            Get
                Return ResourceManager.GetString("DE20730064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730065() As String
            Get
                Return ResourceManager.GetString("DE20730065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730066() As String
            Get
                Return ResourceManager.GetString("DE20730066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730067() As String
            Get
                Return ResourceManager.GetString("DE20730067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730068() As String
            Get
                Return ResourceManager.GetString("DE20730068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730069() As String
            Get
                Return ResourceManager.GetString("DE20730069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730070() As String
            Get
                Return ResourceManager.GetString("DE20730070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730071() As String
            Get
                Return ResourceManager.GetString("DE20730071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730072() As String
            Get
                Return ResourceManager.GetString("DE20730072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730073() As String
            Get
                Return ResourceManager.GetString("DE20730073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730074() As String
            Get
                Return ResourceManager.GetString("DE20730074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730075() As String
            Get
                Return ResourceManager.GetString("DE20730075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730076() As String
            Get
                Return ResourceManager.GetString("DE20730076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730077() As String
            Get
                Return ResourceManager.GetString("DE20730077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730078() As String
            Get
                Return ResourceManager.GetString("DE20730078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730079() As String
            Get
                Return ResourceManager.GetString("DE20730079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730080() As String
            Get
                Return ResourceManager.GetString("DE20730080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730081() As String
            Get
                Return ResourceManager.GetString("DE20730081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730082() As String
            Get
                Return ResourceManager.GetString("DE20730082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730083() As String
            Get
                Return ResourceManager.GetString("DE20730083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730084() As String
            Get
                Return ResourceManager.GetString("DE20730084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730085() As String
            Get
                Return ResourceManager.GetString("DE20730085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730086() As String
            Get
                Return ResourceManager.GetString("DE20730086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730087() As String
            Get
                Return ResourceManager.GetString("DE20730087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730088() As String
            Get
                Return ResourceManager.GetString("DE20730088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730089() As String
            Get
                Return ResourceManager.GetString("DE20730089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730090() As String
            Get
                Return ResourceManager.GetString("DE20730090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730091() As String
            Get
                Return ResourceManager.GetString("DE20730091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730092() As String
            Get
                Return ResourceManager.GetString("DE20730092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730093() As String
            Get
                Return ResourceManager.GetString("DE20730093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730094() As String
            Get
                Return ResourceManager.GetString("DE20730094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730095() As String
            Get
                Return ResourceManager.GetString("DE20730095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730096() As String
            Get
                Return ResourceManager.GetString("DE20730096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730097() As String
            Get
                Return ResourceManager.GetString("DE20730097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730098() As String
            Get
                Return ResourceManager.GetString("DE20730098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20730099() As String
            Get
                Return ResourceManager.GetString("DE20730099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE20750000() As String
            Get
                Return ResourceManager.GetString("DE20750000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21000000() As String
            Get
                Return ResourceManager.GetString("DE21000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21020600() As String
            Get
                Return ResourceManager.GetString("DE21020600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21040010() As String
            Get
                Return ResourceManager.GetString("DE21040010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21042076() As String
            Get
                Return ResourceManager.GetString("DE21042076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21050000() As String
            Get
                Return ResourceManager.GetString("DE21050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21050170() As String
            Get
                Return ResourceManager.GetString("DE21050170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21051275() As String
            Get
                Return ResourceManager.GetString("DE21051275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21051580() As String
            Get
                Return ResourceManager.GetString("DE21051580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21052090() As String
            Get
                Return ResourceManager.GetString("DE21052090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21070020() As String
            Get
                Return ResourceManager.GetString("DE21070020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21070024() As String
            Get
                Return ResourceManager.GetString("DE21070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21080050() As String
            Get
                Return ResourceManager.GetString("DE21080050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21089201() As String
            Get
                Return ResourceManager.GetString("DE21089201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21090007() As String
            Get
                Return ResourceManager.GetString("DE21090007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21090099() As String
            Get
                Return ResourceManager.GetString("DE21090099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21090900() As String
            Get
                Return ResourceManager.GetString("DE21090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21092023() As String
            Get
                Return ResourceManager.GetString("DE21092023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21240040() As String
            Get
                Return ResourceManager.GetString("DE21240040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21241540() As String
            Get
                Return ResourceManager.GetString("DE21241540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21261089() As String
            Get
                Return ResourceManager.GetString("DE21261089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21261227() As String
            Get
                Return ResourceManager.GetString("DE21261227", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21270020() As String
            Get
                Return ResourceManager.GetString("DE21270020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21270024() As String
            Get
                Return ResourceManager.GetString("DE21270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21280002() As String
            Get
                Return ResourceManager.GetString("DE21280002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21290016() As String
            Get
                Return ResourceManager.GetString("DE21290016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21340010() As String
            Get
                Return ResourceManager.GetString("DE21340010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21352240() As String
            Get
                Return ResourceManager.GetString("DE21352240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21390008() As String
            Get
                Return ResourceManager.GetString("DE21390008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21392218() As String
            Get
                Return ResourceManager.GetString("DE21392218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21440045() As String
            Get
                Return ResourceManager.GetString("DE21440045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21450000() As String
            Get
                Return ResourceManager.GetString("DE21450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21451205() As String
            Get
                Return ResourceManager.GetString("DE21451205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21452030() As String
            Get
                Return ResourceManager.GetString("DE21452030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21463603() As String
            Get
                Return ResourceManager.GetString("DE21463603", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21464671() As String
            Get
                Return ResourceManager.GetString("DE21464671", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21480003() As String
            Get
                Return ResourceManager.GetString("DE21480003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21510600() As String
            Get
                Return ResourceManager.GetString("DE21510600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21520100() As String
            Get
                Return ResourceManager.GetString("DE21520100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21540060() As String
            Get
                Return ResourceManager.GetString("DE21540060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21565316() As String
            Get
                Return ResourceManager.GetString("DE21565316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21570011() As String
            Get
                Return ResourceManager.GetString("DE21570011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21570024() As String
            Get
                Return ResourceManager.GetString("DE21570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21570202() As String
            Get
                Return ResourceManager.GetString("DE21570202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21570224() As String
            Get
                Return ResourceManager.GetString("DE21570224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21580000() As String
            Get
                Return ResourceManager.GetString("DE21580000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21661719() As String
            Get
                Return ResourceManager.GetString("DE21661719", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21690020() As String
            Get
                Return ResourceManager.GetString("DE21690020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21740043() As String
            Get
                Return ResourceManager.GetString("DE21740043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21741674() As String
            Get
                Return ResourceManager.GetString("DE21741674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21741825() As String
            Get
                Return ResourceManager.GetString("DE21741825", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21750000() As String
            Get
                Return ResourceManager.GetString("DE21750000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21751230() As String
            Get
                Return ResourceManager.GetString("DE21751230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21762550() As String
            Get
                Return ResourceManager.GetString("DE21762550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21763542() As String
            Get
                Return ResourceManager.GetString("DE21763542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21770011() As String
            Get
                Return ResourceManager.GetString("DE21770011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21770024() As String
            Get
                Return ResourceManager.GetString("DE21770024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21791805() As String
            Get
                Return ResourceManager.GetString("DE21791805", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21791906() As String
            Get
                Return ResourceManager.GetString("DE21791906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21840078() As String
            Get
                Return ResourceManager.GetString("DE21840078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21841328() As String
            Get
                Return ResourceManager.GetString("DE21841328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21852310() As String
            Get
                Return ResourceManager.GetString("DE21852310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21860418() As String
            Get
                Return ResourceManager.GetString("DE21860418", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE21890022() As String
            Get
                Return ResourceManager.GetString("DE21890022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22140028() As String
            Get
                Return ResourceManager.GetString("DE22140028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22141028() As String
            Get
                Return ResourceManager.GetString("DE22141028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22141428() As String
            Get
                Return ResourceManager.GetString("DE22141428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22141628() As String
            Get
                Return ResourceManager.GetString("DE22141628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22150000() As String
            Get
                Return ResourceManager.GetString("DE22150000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22151730() As String
            Get
                Return ResourceManager.GetString("DE22151730", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22163114() As String
            Get
                Return ResourceManager.GetString("DE22163114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22180000() As String
            Get
                Return ResourceManager.GetString("DE22180000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22181400() As String
            Get
                Return ResourceManager.GetString("DE22181400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22190030() As String
            Get
                Return ResourceManager.GetString("DE22190030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22191405() As String
            Get
                Return ResourceManager.GetString("DE22191405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22240073() As String
            Get
                Return ResourceManager.GetString("DE22240073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22250020() As String
            Get
                Return ResourceManager.GetString("DE22250020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22280000() As String
            Get
                Return ResourceManager.GetString("DE22280000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE22290031() As String
            Get
                Return ResourceManager.GetString("DE22290031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23000000() As String
            Get
                Return ResourceManager.GetString("DE23000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23040022() As String
            Get
                Return ResourceManager.GetString("DE23040022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23050000() As String
            Get
                Return ResourceManager.GetString("DE23050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23050101() As String
            Get
                Return ResourceManager.GetString("DE23050101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23051030() As String
            Get
                Return ResourceManager.GetString("DE23051030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23052750() As String
            Get
                Return ResourceManager.GetString("DE23052750", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23061220() As String
            Get
                Return ResourceManager.GetString("DE23061220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23062124() As String
            Get
                Return ResourceManager.GetString("DE23062124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23063129() As String
            Get
                Return ResourceManager.GetString("DE23063129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23064107() As String
            Get
                Return ResourceManager.GetString("DE23064107", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23070203() As String
            Get
                Return ResourceManager.GetString("DE23070203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23070224() As String
            Get
                Return ResourceManager.GetString("DE23070224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23070700() As String
            Get
                Return ResourceManager.GetString("DE23070700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23070710() As String
            Get
                Return ResourceManager.GetString("DE23070710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23080040() As String
            Get
                Return ResourceManager.GetString("DE23080040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23089201() As String
            Get
                Return ResourceManager.GetString("DE23089201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE23090142() As String
            Get
                Return ResourceManager.GetString("DE23090142", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24040000() As String
            Get
                Return ResourceManager.GetString("DE24040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24050110() As String
            Get
                Return ResourceManager.GetString("DE24050110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24060300() As String
            Get
                Return ResourceManager.GetString("DE24060300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24061392() As String
            Get
                Return ResourceManager.GetString("DE24061392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24070024() As String
            Get
                Return ResourceManager.GetString("DE24070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24070075() As String
            Get
                Return ResourceManager.GetString("DE24070075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24070324() As String
            Get
                Return ResourceManager.GetString("DE24070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24070368() As String
            Get
                Return ResourceManager.GetString("DE24070368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24080000() As String
            Get
                Return ResourceManager.GetString("DE24080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24090041() As String
            Get
                Return ResourceManager.GetString("DE24090041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24121000() As String
            Get
                Return ResourceManager.GetString("DE24121000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24140041() As String
            Get
                Return ResourceManager.GetString("DE24140041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24150001() As String
            Get
                Return ResourceManager.GetString("DE24150001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24151005() As String
            Get
                Return ResourceManager.GetString("DE24151005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24151116() As String
            Get
                Return ResourceManager.GetString("DE24151116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24151235() As String
            Get
                Return ResourceManager.GetString("DE24151235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24161594() As String
            Get
                Return ResourceManager.GetString("DE24161594", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24162898() As String
            Get
                Return ResourceManager.GetString("DE24162898", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24180000() As String
            Get
                Return ResourceManager.GetString("DE24180000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE24180001() As String
            Get
                Return ResourceManager.GetString("DE24180001", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
