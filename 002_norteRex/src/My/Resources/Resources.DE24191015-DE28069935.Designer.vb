Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE24191015() As String
            Get
                Return ResourceManager.GetString("DE24191015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25000000() As String
            Get
                Return ResourceManager.GetString("DE25000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25010030() As String
            Get
                Return ResourceManager.GetString("DE25010030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25010424() As String
            Get
                Return ResourceManager.GetString("DE25010424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25010600() As String
            Get
                Return ResourceManager.GetString("DE25010600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25010900() As String
            Get
                Return ResourceManager.GetString("DE25010900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25020200() As String
            Get
                Return ResourceManager.GetString("DE25020200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25020600() As String
            Get
                Return ResourceManager.GetString("DE25020600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25040060() As String
            Get
                Return ResourceManager.GetString("DE25040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25040061() As String
            Get
                Return ResourceManager.GetString("DE25040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25040066() As String
            Get
                Return ResourceManager.GetString("DE25040066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25050000() As String
            Get
                Return ResourceManager.GetString("DE25050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25050055() As String
            Get
                Return ResourceManager.GetString("DE25050055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25050066() As String
            Get
                Return ResourceManager.GetString("DE25050066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25050180() As String
            Get
                Return ResourceManager.GetString("DE25050180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25050299() As String
            Get
                Return ResourceManager.GetString("DE25050299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25055500() As String
            Get
                Return ResourceManager.GetString("DE25055500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25060000() As String
            Get
                Return ResourceManager.GetString("DE25060000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25060180() As String
            Get
                Return ResourceManager.GetString("DE25060180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25069168() As String
            Get
                Return ResourceManager.GetString("DE25069168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25069262() As String
            Get
                Return ResourceManager.GetString("DE25069262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25069270() As String
            Get
                Return ResourceManager.GetString("DE25069270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25069503() As String
            Get
                Return ResourceManager.GetString("DE25069503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070024() As String
            Get
                Return ResourceManager.GetString("DE25070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070066() As String
            Get
                Return ResourceManager.GetString("DE25070066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070070() As String
            Get
                Return ResourceManager.GetString("DE25070070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070077() As String
            Get
                Return ResourceManager.GetString("DE25070077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070084() As String
            Get
                Return ResourceManager.GetString("DE25070084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070086() As String
            Get
                Return ResourceManager.GetString("DE25070086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070324() As String
            Get
                Return ResourceManager.GetString("DE25070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25070370() As String
            Get
                Return ResourceManager.GetString("DE25070370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25080020() As String
            Get
                Return ResourceManager.GetString("DE25080020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25080085() As String
            Get
                Return ResourceManager.GetString("DE25080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25089220() As String
            Get
                Return ResourceManager.GetString("DE25089220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25090300() As String
            Get
                Return ResourceManager.GetString("DE25090300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25090500() As String
            Get
                Return ResourceManager.GetString("DE25090500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25090900() As String
            Get
                Return ResourceManager.GetString("DE25090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25120510() As String
            Get
                Return ResourceManager.GetString("DE25120510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25151270() As String
            Get
                Return ResourceManager.GetString("DE25151270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25151371() As String
            Get
                Return ResourceManager.GetString("DE25151371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25152375() As String
            Get
                Return ResourceManager.GetString("DE25152375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25152490() As String
            Get
                Return ResourceManager.GetString("DE25152490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25190001() As String
            Get
                Return ResourceManager.GetString("DE25190001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25190088() As String
            Get
                Return ResourceManager.GetString("DE25190088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25193331() As String
            Get
                Return ResourceManager.GetString("DE25193331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25250001() As String
            Get
                Return ResourceManager.GetString("DE25250001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25260010() As String
            Get
                Return ResourceManager.GetString("DE25260010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25410200() As String
            Get
                Return ResourceManager.GetString("DE25410200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25440047() As String
            Get
                Return ResourceManager.GetString("DE25440047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25450001() As String
            Get
                Return ResourceManager.GetString("DE25450001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25450110() As String
            Get
                Return ResourceManager.GetString("DE25450110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25451345() As String
            Get
                Return ResourceManager.GetString("DE25451345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25462160() As String
            Get
                Return ResourceManager.GetString("DE25462160", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25462680() As String
            Get
                Return ResourceManager.GetString("DE25462680", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25470024() As String
            Get
                Return ResourceManager.GetString("DE25470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25470073() As String
            Get
                Return ResourceManager.GetString("DE25470073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25471024() As String
            Get
                Return ResourceManager.GetString("DE25471024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25471073() As String
            Get
                Return ResourceManager.GetString("DE25471073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25480021() As String
            Get
                Return ResourceManager.GetString("DE25480021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25491273() As String
            Get
                Return ResourceManager.GetString("DE25491273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25541426() As String
            Get
                Return ResourceManager.GetString("DE25541426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25551480() As String
            Get
                Return ResourceManager.GetString("DE25551480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25591413() As String
            Get
                Return ResourceManager.GetString("DE25591413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25621327() As String
            Get
                Return ResourceManager.GetString("DE25621327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25641302() As String
            Get
                Return ResourceManager.GetString("DE25641302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25650106() As String
            Get
                Return ResourceManager.GetString("DE25650106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25651325() As String
            Get
                Return ResourceManager.GetString("DE25651325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25662540() As String
            Get
                Return ResourceManager.GetString("DE25662540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25663584() As String
            Get
                Return ResourceManager.GetString("DE25663584", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25690009() As String
            Get
                Return ResourceManager.GetString("DE25690009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25691633() As String
            Get
                Return ResourceManager.GetString("DE25691633", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25691699() As String
            Get
                Return ResourceManager.GetString("DE25691699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25740061() As String
            Get
                Return ResourceManager.GetString("DE25740061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25750001() As String
            Get
                Return ResourceManager.GetString("DE25750001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25761894() As String
            Get
                Return ResourceManager.GetString("DE25761894", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25770024() As String
            Get
                Return ResourceManager.GetString("DE25770024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25770069() As String
            Get
                Return ResourceManager.GetString("DE25770069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25780022() As String
            Get
                Return ResourceManager.GetString("DE25780022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25791516() As String
            Get
                Return ResourceManager.GetString("DE25791516", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25791635() As String
            Get
                Return ResourceManager.GetString("DE25791635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25840048() As String
            Get
                Return ResourceManager.GetString("DE25840048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25841403() As String
            Get
                Return ResourceManager.GetString("DE25841403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25841708() As String
            Get
                Return ResourceManager.GetString("DE25841708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25850110() As String
            Get
                Return ResourceManager.GetString("DE25850110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25851660() As String
            Get
                Return ResourceManager.GetString("DE25851660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25861990() As String
            Get
                Return ResourceManager.GetString("DE25861990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25862292() As String
            Get
                Return ResourceManager.GetString("DE25862292", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25863489() As String
            Get
                Return ResourceManager.GetString("DE25863489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25891636() As String
            Get
                Return ResourceManager.GetString("DE25891636", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25940033() As String
            Get
                Return ResourceManager.GetString("DE25940033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25950001() As String
            Get
                Return ResourceManager.GetString("DE25950001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25950130() As String
            Get
                Return ResourceManager.GetString("DE25950130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25970024() As String
            Get
                Return ResourceManager.GetString("DE25970024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25970074() As String
            Get
                Return ResourceManager.GetString("DE25970074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25971024() As String
            Get
                Return ResourceManager.GetString("DE25971024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25971071() As String
            Get
                Return ResourceManager.GetString("DE25971071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25980027() As String
            Get
                Return ResourceManager.GetString("DE25980027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25990011() As String
            Get
                Return ResourceManager.GetString("DE25990011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE25991528() As String
            Get
                Return ResourceManager.GetString("DE25991528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26000000() As String
            Get
                Return ResourceManager.GetString("DE26000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26040030() As String
            Get
                Return ResourceManager.GetString("DE26040030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26050001() As String
            Get
                Return ResourceManager.GetString("DE26050001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26051260() As String
            Get
                Return ResourceManager.GetString("DE26051260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26061291() As String
            Get
                Return ResourceManager.GetString("DE26061291", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26061556() As String
            Get
                Return ResourceManager.GetString("DE26061556", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26062433() As String
            Get
                Return ResourceManager.GetString("DE26062433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26070024() As String
            Get
                Return ResourceManager.GetString("DE26070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26070072() As String
            Get
                Return ResourceManager.GetString("DE26070072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26080024() As String
            Get
                Return ResourceManager.GetString("DE26080024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26090050() As String
            Get
                Return ResourceManager.GetString("DE26090050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26240039() As String
            Get
                Return ResourceManager.GetString("DE26240039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26250001() As String
            Get
                Return ResourceManager.GetString("DE26250001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26251425() As String
            Get
                Return ResourceManager.GetString("DE26251425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26261492() As String
            Get
                Return ResourceManager.GetString("DE26261492", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26261693() As String
            Get
                Return ResourceManager.GetString("DE26261693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26271424() As String
            Get
                Return ResourceManager.GetString("DE26271424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26271471() As String
            Get
                Return ResourceManager.GetString("DE26271471", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26280020() As String
            Get
                Return ResourceManager.GetString("DE26280020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26281420() As String
            Get
                Return ResourceManager.GetString("DE26281420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26340056() As String
            Get
                Return ResourceManager.GetString("DE26340056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26341072() As String
            Get
                Return ResourceManager.GetString("DE26341072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26350001() As String
            Get
                Return ResourceManager.GetString("DE26350001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26351015() As String
            Get
                Return ResourceManager.GetString("DE26351015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26351445() As String
            Get
                Return ResourceManager.GetString("DE26351445", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26500000() As String
            Get
                Return ResourceManager.GetString("DE26500000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26520017() As String
            Get
                Return ResourceManager.GetString("DE26520017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26521703() As String
            Get
                Return ResourceManager.GetString("DE26521703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26522319() As String
            Get
                Return ResourceManager.GetString("DE26522319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26540070() As String
            Get
                Return ResourceManager.GetString("DE26540070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26550105() As String
            Get
                Return ResourceManager.GetString("DE26550105", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26551540() As String
            Get
                Return ResourceManager.GetString("DE26551540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26552286() As String
            Get
                Return ResourceManager.GetString("DE26552286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26562490() As String
            Get
                Return ResourceManager.GetString("DE26562490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26563960() As String
            Get
                Return ResourceManager.GetString("DE26563960", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26565928() As String
            Get
                Return ResourceManager.GetString("DE26565928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26566939() As String
            Get
                Return ResourceManager.GetString("DE26566939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26567943() As String
            Get
                Return ResourceManager.GetString("DE26567943", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26570024() As String
            Get
                Return ResourceManager.GetString("DE26570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26570090() As String
            Get
                Return ResourceManager.GetString("DE26570090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26580070() As String
            Get
                Return ResourceManager.GetString("DE26580070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26589210() As String
            Get
                Return ResourceManager.GetString("DE26589210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26590025() As String
            Get
                Return ResourceManager.GetString("DE26590025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26620010() As String
            Get
                Return ResourceManager.GetString("DE26620010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26621413() As String
            Get
                Return ResourceManager.GetString("DE26621413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26640049() As String
            Get
                Return ResourceManager.GetString("DE26640049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26650001() As String
            Get
                Return ResourceManager.GetString("DE26650001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26660060() As String
            Get
                Return ResourceManager.GetString("DE26660060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26661380() As String
            Get
                Return ResourceManager.GetString("DE26661380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26661494() As String
            Get
                Return ResourceManager.GetString("DE26661494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26662932() As String
            Get
                Return ResourceManager.GetString("DE26662932", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26691213() As String
            Get
                Return ResourceManager.GetString("DE26691213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26720028() As String
            Get
                Return ResourceManager.GetString("DE26720028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26740044() As String
            Get
                Return ResourceManager.GetString("DE26740044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26750001() As String
            Get
                Return ResourceManager.GetString("DE26750001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26760005() As String
            Get
                Return ResourceManager.GetString("DE26760005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26770024() As String
            Get
                Return ResourceManager.GetString("DE26770024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26770095() As String
            Get
                Return ResourceManager.GetString("DE26770095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26840032() As String
            Get
                Return ResourceManager.GetString("DE26840032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26850001() As String
            Get
                Return ResourceManager.GetString("DE26850001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26851410() As String
            Get
                Return ResourceManager.GetString("DE26851410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26851620() As String
            Get
                Return ResourceManager.GetString("DE26851620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26870024() As String
            Get
                Return ResourceManager.GetString("DE26870024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26870032() As String
            Get
                Return ResourceManager.GetString("DE26870032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26880063() As String
            Get
                Return ResourceManager.GetString("DE26880063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26890019() As String
            Get
                Return ResourceManager.GetString("DE26890019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26891484() As String
            Get
                Return ResourceManager.GetString("DE26891484", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26941053() As String
            Get
                Return ResourceManager.GetString("DE26941053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26951311() As String
            Get
                Return ResourceManager.GetString("DE26951311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26971024() As String
            Get
                Return ResourceManager.GetString("DE26971024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26971038() As String
            Get
                Return ResourceManager.GetString("DE26971038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26981062() As String
            Get
                Return ResourceManager.GetString("DE26981062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26989221() As String
            Get
                Return ResourceManager.GetString("DE26989221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE26991066() As String
            Get
                Return ResourceManager.GetString("DE26991066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27020000() As String
            Get
                Return ResourceManager.GetString("DE27020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27020001() As String
            Get
                Return ResourceManager.GetString("DE27020001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27020003() As String
            Get
                Return ResourceManager.GetString("DE27020003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27020004() As String
            Get
                Return ResourceManager.GetString("DE27020004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27020800() As String
            Get
                Return ResourceManager.GetString("DE27020800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27032500() As String
            Get
                Return ResourceManager.GetString("DE27032500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27040080() As String
            Get
                Return ResourceManager.GetString("DE27040080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27062290() As String
            Get
                Return ResourceManager.GetString("DE27062290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070024() As String
            Get
                Return ResourceManager.GetString("DE27070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070030() As String
            Get
                Return ResourceManager.GetString("DE27070030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070031() As String
            Get
                Return ResourceManager.GetString("DE27070031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070034() As String
            Get
                Return ResourceManager.GetString("DE27070034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070041() As String
            Get
                Return ResourceManager.GetString("DE27070041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070042() As String
            Get
                Return ResourceManager.GetString("DE27070042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070043() As String
            Get
                Return ResourceManager.GetString("DE27070043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070079() As String
            Get
                Return ResourceManager.GetString("DE27070079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070324() As String
            Get
                Return ResourceManager.GetString("DE27070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27070369() As String
            Get
                Return ResourceManager.GetString("DE27070369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27072524() As String
            Get
                Return ResourceManager.GetString("DE27072524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27072537() As String
            Get
                Return ResourceManager.GetString("DE27072537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27072724() As String
            Get
                Return ResourceManager.GetString("DE27072724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27072736() As String
            Get
                Return ResourceManager.GetString("DE27072736", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27080060() As String
            Get
                Return ResourceManager.GetString("DE27080060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27089221() As String
            Get
                Return ResourceManager.GetString("DE27089221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27090900() As String
            Get
                Return ResourceManager.GetString("DE27090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27092555() As String
            Get
                Return ResourceManager.GetString("DE27092555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27131300() As String
            Get
                Return ResourceManager.GetString("DE27131300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27240004() As String
            Get
                Return ResourceManager.GetString("DE27240004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27290087() As String
            Get
                Return ResourceManager.GetString("DE27290087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27893359() As String
            Get
                Return ResourceManager.GetString("DE27893359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE27893760() As String
            Get
                Return ResourceManager.GetString("DE27893760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28000000() As String
            Get
                Return ResourceManager.GetString("DE28000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28020050() As String
            Get
                Return ResourceManager.GetString("DE28020050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28021002() As String
            Get
                Return ResourceManager.GetString("DE28021002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28021301() As String
            Get
                Return ResourceManager.GetString("DE28021301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28021504() As String
            Get
                Return ResourceManager.GetString("DE28021504", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28021623() As String
            Get
                Return ResourceManager.GetString("DE28021623", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28021705() As String
            Get
                Return ResourceManager.GetString("DE28021705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28021906() As String
            Get
                Return ResourceManager.GetString("DE28021906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28022015() As String
            Get
                Return ResourceManager.GetString("DE28022015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28022412() As String
            Get
                Return ResourceManager.GetString("DE28022412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28022511() As String
            Get
                Return ResourceManager.GetString("DE28022511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28022620() As String
            Get
                Return ResourceManager.GetString("DE28022620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28022822() As String
            Get
                Return ResourceManager.GetString("DE28022822", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28023224() As String
            Get
                Return ResourceManager.GetString("DE28023224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28023325() As String
            Get
                Return ResourceManager.GetString("DE28023325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28030300() As String
            Get
                Return ResourceManager.GetString("DE28030300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28040046() As String
            Get
                Return ResourceManager.GetString("DE28040046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28042865() As String
            Get
                Return ResourceManager.GetString("DE28042865", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28050100() As String
            Get
                Return ResourceManager.GetString("DE28050100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28060228() As String
            Get
                Return ResourceManager.GetString("DE28060228", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28061410() As String
            Get
                Return ResourceManager.GetString("DE28061410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28061501() As String
            Get
                Return ResourceManager.GetString("DE28061501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28061679() As String
            Get
                Return ResourceManager.GetString("DE28061679", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28061822() As String
            Get
                Return ResourceManager.GetString("DE28061822", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28062165() As String
            Get
                Return ResourceManager.GetString("DE28062165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28062249() As String
            Get
                Return ResourceManager.GetString("DE28062249", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28062299() As String
            Get
                Return ResourceManager.GetString("DE28062299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28062560() As String
            Get
                Return ResourceManager.GetString("DE28062560", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28062740() As String
            Get
                Return ResourceManager.GetString("DE28062740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28062913() As String
            Get
                Return ResourceManager.GetString("DE28062913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28063253() As String
            Get
                Return ResourceManager.GetString("DE28063253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28063526() As String
            Get
                Return ResourceManager.GetString("DE28063526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28063607() As String
            Get
                Return ResourceManager.GetString("DE28063607", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28064179() As String
            Get
                Return ResourceManager.GetString("DE28064179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28064241() As String
            Get
                Return ResourceManager.GetString("DE28064241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28065061() As String
            Get
                Return ResourceManager.GetString("DE28065061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28065108() As String
            Get
                Return ResourceManager.GetString("DE28065108", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28065286() As String
            Get
                Return ResourceManager.GetString("DE28065286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28066103() As String
            Get
                Return ResourceManager.GetString("DE28066103", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28066214() As String
            Get
                Return ResourceManager.GetString("DE28066214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28066620() As String
            Get
                Return ResourceManager.GetString("DE28066620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28067068() As String
            Get
                Return ResourceManager.GetString("DE28067068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28067170() As String
            Get
                Return ResourceManager.GetString("DE28067170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28067257() As String
            Get
                Return ResourceManager.GetString("DE28067257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28068218() As String
            Get
                Return ResourceManager.GetString("DE28068218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069052() As String
            Get
                Return ResourceManager.GetString("DE28069052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069092() As String
            Get
                Return ResourceManager.GetString("DE28069092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069109() As String
            Get
                Return ResourceManager.GetString("DE28069109", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069128() As String
            Get
                Return ResourceManager.GetString("DE28069128", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069138() As String
            Get
                Return ResourceManager.GetString("DE28069138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069293() As String
            Get
                Return ResourceManager.GetString("DE28069293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069381() As String
            Get
                Return ResourceManager.GetString("DE28069381", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069706() As String
            Get
                Return ResourceManager.GetString("DE28069706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069755() As String
            Get
                Return ResourceManager.GetString("DE28069755", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069773() As String
            Get
                Return ResourceManager.GetString("DE28069773", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069878() As String
            Get
                Return ResourceManager.GetString("DE28069878", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069926() As String
            Get
                Return ResourceManager.GetString("DE28069926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069935() As String
            Get
                Return ResourceManager.GetString("DE28069935", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
