Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE50880086() As String
            Get
                Return ResourceManager.GetString("DE50880086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50890000() As String
            Get
                Return ResourceManager.GetString("DE50890000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50950068() As String
            Get
                Return ResourceManager.GetString("DE50950068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50951469() As String
            Get
                Return ResourceManager.GetString("DE50951469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50961206() As String
            Get
                Return ResourceManager.GetString("DE50961206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50961312() As String
            Get
                Return ResourceManager.GetString("DE50961312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50961592() As String
            Get
                Return ResourceManager.GetString("DE50961592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50961685() As String
            Get
                Return ResourceManager.GetString("DE50961685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50970004() As String
            Get
                Return ResourceManager.GetString("DE50970004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50970024() As String
            Get
                Return ResourceManager.GetString("DE50970024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51010400() As String
            Get
                Return ResourceManager.GetString("DE51010400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51020000() As String
            Get
                Return ResourceManager.GetString("DE51020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51020186() As String
            Get
                Return ResourceManager.GetString("DE51020186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51040038() As String
            Get
                Return ResourceManager.GetString("DE51040038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51050015() As String
            Get
                Return ResourceManager.GetString("DE51050015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51051000() As String
            Get
                Return ResourceManager.GetString("DE51051000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51070021() As String
            Get
                Return ResourceManager.GetString("DE51070021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51070024() As String
            Get
                Return ResourceManager.GetString("DE51070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51080060() As String
            Get
                Return ResourceManager.GetString("DE51080060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51080085() As String
            Get
                Return ResourceManager.GetString("DE51080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51080086() As String
            Get
                Return ResourceManager.GetString("DE51080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51089410() As String
            Get
                Return ResourceManager.GetString("DE51089410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51090000() As String
            Get
                Return ResourceManager.GetString("DE51090000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51091500() As String
            Get
                Return ResourceManager.GetString("DE51091500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51091501() As String
            Get
                Return ResourceManager.GetString("DE51091501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51091700() As String
            Get
                Return ResourceManager.GetString("DE51091700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51091711() As String
            Get
                Return ResourceManager.GetString("DE51091711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51140029() As String
            Get
                Return ResourceManager.GetString("DE51140029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51150018() As String
            Get
                Return ResourceManager.GetString("DE51150018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51151919() As String
            Get
                Return ResourceManager.GetString("DE51151919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51161606() As String
            Get
                Return ResourceManager.GetString("DE51161606", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51170010() As String
            Get
                Return ResourceManager.GetString("DE51170010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51170024() As String
            Get
                Return ResourceManager.GetString("DE51170024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51180041() As String
            Get
                Return ResourceManager.GetString("DE51180041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51190000() As String
            Get
                Return ResourceManager.GetString("DE51190000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51191800() As String
            Get
                Return ResourceManager.GetString("DE51191800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51192200() As String
            Get
                Return ResourceManager.GetString("DE51192200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210600() As String
            Get
                Return ResourceManager.GetString("DE51210600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210606() As String
            Get
                Return ResourceManager.GetString("DE51210606", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210699() As String
            Get
                Return ResourceManager.GetString("DE51210699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210700() As String
            Get
                Return ResourceManager.GetString("DE51210700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210800() As String
            Get
                Return ResourceManager.GetString("DE51210800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210801() As String
            Get
                Return ResourceManager.GetString("DE51210801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210802() As String
            Get
                Return ResourceManager.GetString("DE51210802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51210803() As String
            Get
                Return ResourceManager.GetString("DE51210803", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51211000() As String
            Get
                Return ResourceManager.GetString("DE51211000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51220200() As String
            Get
                Return ResourceManager.GetString("DE51220200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51220400() As String
            Get
                Return ResourceManager.GetString("DE51220400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51220700() As String
            Get
                Return ResourceManager.GetString("DE51220700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51220800() As String
            Get
                Return ResourceManager.GetString("DE51220800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51220900() As String
            Get
                Return ResourceManager.GetString("DE51220900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51220910() As String
            Get
                Return ResourceManager.GetString("DE51220910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51230500() As String
            Get
                Return ResourceManager.GetString("DE51230500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51230502() As String
            Get
                Return ResourceManager.GetString("DE51230502", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51230555() As String
            Get
                Return ResourceManager.GetString("DE51230555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51230600() As String
            Get
                Return ResourceManager.GetString("DE51230600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51250000() As String
            Get
                Return ResourceManager.GetString("DE51250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51300000() As String
            Get
                Return ResourceManager.GetString("DE51300000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51340013() As String
            Get
                Return ResourceManager.GetString("DE51340013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51343224() As String
            Get
                Return ResourceManager.GetString("DE51343224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51350025() As String
            Get
                Return ResourceManager.GetString("DE51350025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51351526() As String
            Get
                Return ResourceManager.GetString("DE51351526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51352227() As String
            Get
                Return ResourceManager.GetString("DE51352227", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51361021() As String
            Get
                Return ResourceManager.GetString("DE51361021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51370008() As String
            Get
                Return ResourceManager.GetString("DE51370008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51370024() As String
            Get
                Return ResourceManager.GetString("DE51370024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51380040() As String
            Get
                Return ResourceManager.GetString("DE51380040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51380085() As String
            Get
                Return ResourceManager.GetString("DE51380085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51390000() As String
            Get
                Return ResourceManager.GetString("DE51390000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51410600() As String
            Get
                Return ResourceManager.GetString("DE51410600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51410700() As String
            Get
                Return ResourceManager.GetString("DE51410700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51410800() As String
            Get
                Return ResourceManager.GetString("DE51410800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51420200() As String
            Get
                Return ResourceManager.GetString("DE51420200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51420300() As String
            Get
                Return ResourceManager.GetString("DE51420300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51430400() As String
            Get
                Return ResourceManager.GetString("DE51430400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51430410() As String
            Get
                Return ResourceManager.GetString("DE51430410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51432100() As String
            Get
                Return ResourceManager.GetString("DE51432100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51540037() As String
            Get
                Return ResourceManager.GetString("DE51540037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51550035() As String
            Get
                Return ResourceManager.GetString("DE51550035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51570008() As String
            Get
                Return ResourceManager.GetString("DE51570008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51570024() As String
            Get
                Return ResourceManager.GetString("DE51570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51580044() As String
            Get
                Return ResourceManager.GetString("DE51580044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51591300() As String
            Get
                Return ResourceManager.GetString("DE51591300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51640043() As String
            Get
                Return ResourceManager.GetString("DE51640043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51650045() As String
            Get
                Return ResourceManager.GetString("DE51650045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51690000() As String
            Get
                Return ResourceManager.GetString("DE51690000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51691500() As String
            Get
                Return ResourceManager.GetString("DE51691500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51752267() As String
            Get
                Return ResourceManager.GetString("DE51752267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51762434() As String
            Get
                Return ResourceManager.GetString("DE51762434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51850079() As String
            Get
                Return ResourceManager.GetString("DE51850079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51861325() As String
            Get
                Return ResourceManager.GetString("DE51861325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51861403() As String
            Get
                Return ResourceManager.GetString("DE51861403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51861616() As String
            Get
                Return ResourceManager.GetString("DE51861616", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51861806() As String
            Get
                Return ResourceManager.GetString("DE51861806", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51961023() As String
            Get
                Return ResourceManager.GetString("DE51961023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51961515() As String
            Get
                Return ResourceManager.GetString("DE51961515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51961801() As String
            Get
                Return ResourceManager.GetString("DE51961801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE51990000() As String
            Get
                Return ResourceManager.GetString("DE51990000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52040021() As String
            Get
                Return ResourceManager.GetString("DE52040021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52050000() As String
            Get
                Return ResourceManager.GetString("DE52050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52050353() As String
            Get
                Return ResourceManager.GetString("DE52050353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52051373() As String
            Get
                Return ResourceManager.GetString("DE52051373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52051555() As String
            Get
                Return ResourceManager.GetString("DE52051555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52051877() As String
            Get
                Return ResourceManager.GetString("DE52051877", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52052154() As String
            Get
                Return ResourceManager.GetString("DE52052154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52053458() As String
            Get
                Return ResourceManager.GetString("DE52053458", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52060000() As String
            Get
                Return ResourceManager.GetString("DE52060000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52060208() As String
            Get
                Return ResourceManager.GetString("DE52060208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52060410() As String
            Get
                Return ResourceManager.GetString("DE52060410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52060420() As String
            Get
                Return ResourceManager.GetString("DE52060420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52061303() As String
            Get
                Return ResourceManager.GetString("DE52061303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52062200() As String
            Get
                Return ResourceManager.GetString("DE52062200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52062601() As String
            Get
                Return ResourceManager.GetString("DE52062601", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52063369() As String
            Get
                Return ResourceManager.GetString("DE52063369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52063550() As String
            Get
                Return ResourceManager.GetString("DE52063550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52064156() As String
            Get
                Return ResourceManager.GetString("DE52064156", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52069013() As String
            Get
                Return ResourceManager.GetString("DE52069013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52069029() As String
            Get
                Return ResourceManager.GetString("DE52069029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52069065() As String
            Get
                Return ResourceManager.GetString("DE52069065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52069149() As String
            Get
                Return ResourceManager.GetString("DE52069149", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52069519() As String
            Get
                Return ResourceManager.GetString("DE52069519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52070012() As String
            Get
                Return ResourceManager.GetString("DE52070012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52070024() As String
            Get
                Return ResourceManager.GetString("DE52070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52071212() As String
            Get
                Return ResourceManager.GetString("DE52071212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52071224() As String
            Get
                Return ResourceManager.GetString("DE52071224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52080080() As String
            Get
                Return ResourceManager.GetString("DE52080080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52080085() As String
            Get
                Return ResourceManager.GetString("DE52080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52090000() As String
            Get
                Return ResourceManager.GetString("DE52090000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52240006() As String
            Get
                Return ResourceManager.GetString("DE52240006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52250030() As String
            Get
                Return ResourceManager.GetString("DE52250030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52260385() As String
            Get
                Return ResourceManager.GetString("DE52260385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52270012() As String
            Get
                Return ResourceManager.GetString("DE52270012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52270024() As String
            Get
                Return ResourceManager.GetString("DE52270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52350005() As String
            Get
                Return ResourceManager.GetString("DE52350005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52360059() As String
            Get
                Return ResourceManager.GetString("DE52360059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52410300() As String
            Get
                Return ResourceManager.GetString("DE52410300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52410310() As String
            Get
                Return ResourceManager.GetString("DE52410310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52410400() As String
            Get
                Return ResourceManager.GetString("DE52410400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52411000() As String
            Get
                Return ResourceManager.GetString("DE52411000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52411010() As String
            Get
                Return ResourceManager.GetString("DE52411010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52420000() As String
            Get
                Return ResourceManager.GetString("DE52420000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52420300() As String
            Get
                Return ResourceManager.GetString("DE52420300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52420600() As String
            Get
                Return ResourceManager.GetString("DE52420600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52420700() As String
            Get
                Return ResourceManager.GetString("DE52420700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE52430000() As String
            Get
                Return ResourceManager.GetString("DE52430000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53040012() As String
            Get
                Return ResourceManager.GetString("DE53040012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53050180() As String
            Get
                Return ResourceManager.GetString("DE53050180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53051396() As String
            Get
                Return ResourceManager.GetString("DE53051396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53060180() As String
            Get
                Return ResourceManager.GetString("DE53060180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53061230() As String
            Get
                Return ResourceManager.GetString("DE53061230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53061313() As String
            Get
                Return ResourceManager.GetString("DE53061313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53062035() As String
            Get
                Return ResourceManager.GetString("DE53062035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53062350() As String
            Get
                Return ResourceManager.GetString("DE53062350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53064023() As String
            Get
                Return ResourceManager.GetString("DE53064023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53070007() As String
            Get
                Return ResourceManager.GetString("DE53070007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53070024() As String
            Get
                Return ResourceManager.GetString("DE53070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53070324() As String
            Get
                Return ResourceManager.GetString("DE53070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53070394() As String
            Get
                Return ResourceManager.GetString("DE53070394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53080030() As String
            Get
                Return ResourceManager.GetString("DE53080030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53093200() As String
            Get
                Return ResourceManager.GetString("DE53093200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53093255() As String
            Get
                Return ResourceManager.GetString("DE53093255", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53240048() As String
            Get
                Return ResourceManager.GetString("DE53240048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53250000() As String
            Get
                Return ResourceManager.GetString("DE53250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53260145() As String
            Get
                Return ResourceManager.GetString("DE53260145", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53261202() As String
            Get
                Return ResourceManager.GetString("DE53261202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53261342() As String
            Get
                Return ResourceManager.GetString("DE53261342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53262073() As String
            Get
                Return ResourceManager.GetString("DE53262073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53262455() As String
            Get
                Return ResourceManager.GetString("DE53262455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53270012() As String
            Get
                Return ResourceManager.GetString("DE53270012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53270024() As String
            Get
                Return ResourceManager.GetString("DE53270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53280081() As String
            Get
                Return ResourceManager.GetString("DE53280081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53290000() As String
            Get
                Return ResourceManager.GetString("DE53290000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53340024() As String
            Get
                Return ResourceManager.GetString("DE53340024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53350000() As String
            Get
                Return ResourceManager.GetString("DE53350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53361724() As String
            Get
                Return ResourceManager.GetString("DE53361724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53370008() As String
            Get
                Return ResourceManager.GetString("DE53370008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53370024() As String
            Get
                Return ResourceManager.GetString("DE53370024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53380042() As String
            Get
                Return ResourceManager.GetString("DE53380042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE53381843() As String
            Get
                Return ResourceManager.GetString("DE53381843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54020090() As String
            Get
                Return ResourceManager.GetString("DE54020090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54030011() As String
            Get
                Return ResourceManager.GetString("DE54030011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54040042() As String
            Get
                Return ResourceManager.GetString("DE54040042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54050110() As String
            Get
                Return ResourceManager.GetString("DE54050110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54050220() As String
            Get
                Return ResourceManager.GetString("DE54050220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54051550() As String
            Get
                Return ResourceManager.GetString("DE54051550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54051660() As String
            Get
                Return ResourceManager.GetString("DE54051660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54051990() As String
            Get
                Return ResourceManager.GetString("DE54051990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54061650() As String
            Get
                Return ResourceManager.GetString("DE54061650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54062027() As String
            Get
                Return ResourceManager.GetString("DE54062027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54070024() As String
            Get
                Return ResourceManager.GetString("DE54070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54070092() As String
            Get
                Return ResourceManager.GetString("DE54070092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54080021() As String
            Get
                Return ResourceManager.GetString("DE54080021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54090000() As String
            Get
                Return ResourceManager.GetString("DE54090000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54091700() As String
            Get
                Return ResourceManager.GetString("DE54091700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54091800() As String
            Get
                Return ResourceManager.GetString("DE54091800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54092400() As String
            Get
                Return ResourceManager.GetString("DE54092400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54220091() As String
            Get
                Return ResourceManager.GetString("DE54220091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54240032() As String
            Get
                Return ResourceManager.GetString("DE54240032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54250010() As String
            Get
                Return ResourceManager.GetString("DE54250010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54261700() As String
            Get
                Return ResourceManager.GetString("DE54261700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54270024() As String
            Get
                Return ResourceManager.GetString("DE54270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54270096() As String
            Get
                Return ResourceManager.GetString("DE54270096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54280023() As String
            Get
                Return ResourceManager.GetString("DE54280023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54291200() As String
            Get
                Return ResourceManager.GetString("DE54291200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54500000() As String
            Get
                Return ResourceManager.GetString("DE54500000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54510067() As String
            Get
                Return ResourceManager.GetString("DE54510067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54520194() As String
            Get
                Return ResourceManager.GetString("DE54520194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54540033() As String
            Get
                Return ResourceManager.GetString("DE54540033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54550010() As String
            Get
                Return ResourceManager.GetString("DE54550010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54550120() As String
            Get
                Return ResourceManager.GetString("DE54550120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54561310() As String
            Get
                Return ResourceManager.GetString("DE54561310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54570024() As String
            Get
                Return ResourceManager.GetString("DE54570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54570094() As String
            Get
                Return ResourceManager.GetString("DE54570094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54580020() As String
            Get
                Return ResourceManager.GetString("DE54580020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54620093() As String
            Get
                Return ResourceManager.GetString("DE54620093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54640035() As String
            Get
                Return ResourceManager.GetString("DE54640035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54651240() As String
            Get
                Return ResourceManager.GetString("DE54651240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54661800() As String
            Get
                Return ResourceManager.GetString("DE54661800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54663270() As String
            Get
                Return ResourceManager.GetString("DE54663270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54670024() As String
            Get
                Return ResourceManager.GetString("DE54670024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54670095() As String
            Get
                Return ResourceManager.GetString("DE54670095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54680022() As String
            Get
                Return ResourceManager.GetString("DE54680022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54691200() As String
            Get
                Return ResourceManager.GetString("DE54691200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54750010() As String
            Get
                Return ResourceManager.GetString("DE54750010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54790000() As String
            Get
                Return ResourceManager.GetString("DE54790000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54850010() As String
            Get
                Return ResourceManager.GetString("DE54850010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54851440() As String
            Get
                Return ResourceManager.GetString("DE54851440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54861190() As String
            Get
                Return ResourceManager.GetString("DE54861190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54862390() As String
            Get
                Return ResourceManager.GetString("DE54862390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54862500() As String
            Get
                Return ResourceManager.GetString("DE54862500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE54891300() As String
            Get
                Return ResourceManager.GetString("DE54891300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55000000() As String
            Get
                Return ResourceManager.GetString("DE55000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55010400() As String
            Get
                Return ResourceManager.GetString("DE55010400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55010424() As String
            Get
                Return ResourceManager.GetString("DE55010424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55010625() As String
            Get
                Return ResourceManager.GetString("DE55010625", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55010800() As String
            Get
                Return ResourceManager.GetString("DE55010800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55020000() As String
            Get
                Return ResourceManager.GetString("DE55020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55020100() As String
            Get
                Return ResourceManager.GetString("DE55020100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55020486() As String
            Get
                Return ResourceManager.GetString("DE55020486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55020500() As String
            Get
                Return ResourceManager.GetString("DE55020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55020555() As String
            Get
                Return ResourceManager.GetString("DE55020555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55020600() As String
            Get
                Return ResourceManager.GetString("DE55020600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55020700() As String
            Get
                Return ResourceManager.GetString("DE55020700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55030500() As String
            Get
                Return ResourceManager.GetString("DE55030500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55033300() As String
            Get
                Return ResourceManager.GetString("DE55033300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55040022() As String
            Get
                Return ResourceManager.GetString("DE55040022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55040060() As String
            Get
                Return ResourceManager.GetString("DE55040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55040061() As String
            Get
                Return ResourceManager.GetString("DE55040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55050000() As String
            Get
                Return ResourceManager.GetString("DE55050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55050120() As String
            Get
                Return ResourceManager.GetString("DE55050120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55060321() As String
            Get
                Return ResourceManager.GetString("DE55060321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55060417() As String
            Get
                Return ResourceManager.GetString("DE55060417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55060611() As String
            Get
                Return ResourceManager.GetString("DE55060611", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55061303() As String
            Get
                Return ResourceManager.GetString("DE55061303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55061507() As String
            Get
                Return ResourceManager.GetString("DE55061507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55061907() As String
            Get
                Return ResourceManager.GetString("DE55061907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55070024() As String
            Get
                Return ResourceManager.GetString("DE55070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55070040() As String
            Get
                Return ResourceManager.GetString("DE55070040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55070324() As String
            Get
                Return ResourceManager.GetString("DE55070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55070396() As String
            Get
                Return ResourceManager.GetString("DE55070396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55080044() As String
            Get
                Return ResourceManager.GetString("DE55080044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE55080065() As String
            Get
                Return ResourceManager.GetString("DE55080065", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
