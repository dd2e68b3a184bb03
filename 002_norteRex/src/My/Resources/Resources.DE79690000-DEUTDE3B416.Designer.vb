Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE79690000() As String
            Get
                Return ResourceManager.GetString("DE79690000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80020086() As String
            Get
                Return ResourceManager.GetString("DE80020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80020087() As String
            Get
                Return ResourceManager.GetString("DE80020087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80040000() As String
            Get
                Return ResourceManager.GetString("DE80040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80050500() As String
            Get
                Return ResourceManager.GetString("DE80050500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80053000() As String
            Get
                Return ResourceManager.GetString("DE80053000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80053572() As String
            Get
                Return ResourceManager.GetString("DE80053572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80053622() As String
            Get
                Return ResourceManager.GetString("DE80053622", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80053722() As String
            Get
                Return ResourceManager.GetString("DE80053722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80053762() As String
            Get
                Return ResourceManager.GetString("DE80053762", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80054000() As String
            Get
                Return ResourceManager.GetString("DE80054000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80055008() As String
            Get
                Return ResourceManager.GetString("DE80055008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80055500() As String
            Get
                Return ResourceManager.GetString("DE80055500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80062608() As String
            Get
                Return ResourceManager.GetString("DE80062608", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80063508() As String
            Get
                Return ResourceManager.GetString("DE80063508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80063558() As String
            Get
                Return ResourceManager.GetString("DE80063558", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80063598() As String
            Get
                Return ResourceManager.GetString("DE80063598", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80063628() As String
            Get
                Return ResourceManager.GetString("DE80063628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80063648() As String
            Get
                Return ResourceManager.GetString("DE80063648", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80063678() As String
            Get
                Return ResourceManager.GetString("DE80063678", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80063718() As String
            Get
                Return ResourceManager.GetString("DE80063718", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80080000() As String
            Get
                Return ResourceManager.GetString("DE80080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80093574() As String
            Get
                Return ResourceManager.GetString("DE80093574", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80093784() As String
            Get
                Return ResourceManager.GetString("DE80093784", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80550101() As String
            Get
                Return ResourceManager.GetString("DE80550101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE80550200() As String
            Get
                Return ResourceManager.GetString("DE80550200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81000000() As String
            Get
                Return ResourceManager.GetString("DE81000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81010400() As String
            Get
                Return ResourceManager.GetString("DE81010400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81020500() As String
            Get
                Return ResourceManager.GetString("DE81020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81040000() As String
            Get
                Return ResourceManager.GetString("DE81040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81050555() As String
            Get
                Return ResourceManager.GetString("DE81050555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81052000() As String
            Get
                Return ResourceManager.GetString("DE81052000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81053272() As String
            Get
                Return ResourceManager.GetString("DE81053272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81054000() As String
            Get
                Return ResourceManager.GetString("DE81054000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81055000() As String
            Get
                Return ResourceManager.GetString("DE81055000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81055555() As String
            Get
                Return ResourceManager.GetString("DE81055555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81063028() As String
            Get
                Return ResourceManager.GetString("DE81063028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81063238() As String
            Get
                Return ResourceManager.GetString("DE81063238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81068106() As String
            Get
                Return ResourceManager.GetString("DE81068106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81069052() As String
            Get
                Return ResourceManager.GetString("DE81069052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81070000() As String
            Get
                Return ResourceManager.GetString("DE81070000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81070024() As String
            Get
                Return ResourceManager.GetString("DE81070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81080000() As String
            Get
                Return ResourceManager.GetString("DE81080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81093034() As String
            Get
                Return ResourceManager.GetString("DE81093034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81093054() As String
            Get
                Return ResourceManager.GetString("DE81093054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE81093274() As String
            Get
                Return ResourceManager.GetString("DE81093274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82000000() As String
            Get
                Return ResourceManager.GetString("DE82000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82020086() As String
            Get
                Return ResourceManager.GetString("DE82020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82020087() As String
            Get
                Return ResourceManager.GetString("DE82020087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82020088() As String
            Get
                Return ResourceManager.GetString("DE82020088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82040000() As String
            Get
                Return ResourceManager.GetString("DE82040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82040085() As String
            Get
                Return ResourceManager.GetString("DE82040085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82050000() As String
            Get
                Return ResourceManager.GetString("DE82050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82051000() As String
            Get
                Return ResourceManager.GetString("DE82051000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82052020() As String
            Get
                Return ResourceManager.GetString("DE82052020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82054052() As String
            Get
                Return ResourceManager.GetString("DE82054052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82055000() As String
            Get
                Return ResourceManager.GetString("DE82055000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82056060() As String
            Get
                Return ResourceManager.GetString("DE82056060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82057070() As String
            Get
                Return ResourceManager.GetString("DE82057070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82060197() As String
            Get
                Return ResourceManager.GetString("DE82060197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82064038() As String
            Get
                Return ResourceManager.GetString("DE82064038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82064088() As String
            Get
                Return ResourceManager.GetString("DE82064088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82064168() As String
            Get
                Return ResourceManager.GetString("DE82064168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82064188() As String
            Get
                Return ResourceManager.GetString("DE82064188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82064228() As String
            Get
                Return ResourceManager.GetString("DE82064228", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82070000() As String
            Get
                Return ResourceManager.GetString("DE82070000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82070024() As String
            Get
                Return ResourceManager.GetString("DE82070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82070324() As String
            Get
                Return ResourceManager.GetString("DE82070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82070366() As String
            Get
                Return ResourceManager.GetString("DE82070366", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82080000() As String
            Get
                Return ResourceManager.GetString("DE82080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82094004() As String
            Get
                Return ResourceManager.GetString("DE82094004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE82094054() As String
            Get
                Return ResourceManager.GetString("DE82094054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83020086() As String
            Get
                Return ResourceManager.GetString("DE83020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83020087() As String
            Get
                Return ResourceManager.GetString("DE83020087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83020088() As String
            Get
                Return ResourceManager.GetString("DE83020088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83040000() As String
            Get
                Return ResourceManager.GetString("DE83040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83050000() As String
            Get
                Return ResourceManager.GetString("DE83050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83050200() As String
            Get
                Return ResourceManager.GetString("DE83050200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83050303() As String
            Get
                Return ResourceManager.GetString("DE83050303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83050505() As String
            Get
                Return ResourceManager.GetString("DE83050505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83053030() As String
            Get
                Return ResourceManager.GetString("DE83053030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83064488() As String
            Get
                Return ResourceManager.GetString("DE83064488", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83064568() As String
            Get
                Return ResourceManager.GetString("DE83064568", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83065408() As String
            Get
                Return ResourceManager.GetString("DE83065408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83080000() As String
            Get
                Return ResourceManager.GetString("DE83080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83094444() As String
            Get
                Return ResourceManager.GetString("DE83094444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83094454() As String
            Get
                Return ResourceManager.GetString("DE83094454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83094494() As String
            Get
                Return ResourceManager.GetString("DE83094494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE83094495() As String
            Get
                Return ResourceManager.GetString("DE83094495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84020087() As String
            Get
                Return ResourceManager.GetString("DE84020087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84040000() As String
            Get
                Return ResourceManager.GetString("DE84040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84050000() As String
            Get
                Return ResourceManager.GetString("DE84050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84051010() As String
            Get
                Return ResourceManager.GetString("DE84051010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84054040() As String
            Get
                Return ResourceManager.GetString("DE84054040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84054722() As String
            Get
                Return ResourceManager.GetString("DE84054722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84055050() As String
            Get
                Return ResourceManager.GetString("DE84055050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84064798() As String
            Get
                Return ResourceManager.GetString("DE84064798", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84069065() As String
            Get
                Return ResourceManager.GetString("DE84069065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84080000() As String
            Get
                Return ResourceManager.GetString("DE84080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84094754() As String
            Get
                Return ResourceManager.GetString("DE84094754", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84094755() As String
            Get
                Return ResourceManager.GetString("DE84094755", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE84094814() As String
            Get
                Return ResourceManager.GetString("DE84094814", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85000000() As String
            Get
                Return ResourceManager.GetString("DE85000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85010500() As String
            Get
                Return ResourceManager.GetString("DE85010500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85020086() As String
            Get
                Return ResourceManager.GetString("DE85020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85020500() As String
            Get
                Return ResourceManager.GetString("DE85020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85040000() As String
            Get
                Return ResourceManager.GetString("DE85040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85040060() As String
            Get
                Return ResourceManager.GetString("DE85040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85040061() As String
            Get
                Return ResourceManager.GetString("DE85040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85050100() As String
            Get
                Return ResourceManager.GetString("DE85050100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85050300() As String
            Get
                Return ResourceManager.GetString("DE85050300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85055000() As String
            Get
                Return ResourceManager.GetString("DE85055000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85060000() As String
            Get
                Return ResourceManager.GetString("DE85060000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85065028() As String
            Get
                Return ResourceManager.GetString("DE85065028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85080000() As String
            Get
                Return ResourceManager.GetString("DE85080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85080085() As String
            Get
                Return ResourceManager.GetString("DE85080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85080086() As String
            Get
                Return ResourceManager.GetString("DE85080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85080200() As String
            Get
                Return ResourceManager.GetString("DE85080200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85089270() As String
            Get
                Return ResourceManager.GetString("DE85089270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85090000() As String
            Get
                Return ResourceManager.GetString("DE85090000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85094984() As String
            Get
                Return ResourceManager.GetString("DE85094984", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85095004() As String
            Get
                Return ResourceManager.GetString("DE85095004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85550000() As String
            Get
                Return ResourceManager.GetString("DE85550000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85590000() As String
            Get
                Return ResourceManager.GetString("DE85590000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85590100() As String
            Get
                Return ResourceManager.GetString("DE85590100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE85591000() As String
            Get
                Return ResourceManager.GetString("DE85591000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86000000() As String
            Get
                Return ResourceManager.GetString("DE86000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86010090() As String
            Get
                Return ResourceManager.GetString("DE86010090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86010424() As String
            Get
                Return ResourceManager.GetString("DE86010424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86020086() As String
            Get
                Return ResourceManager.GetString("DE86020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86020500() As String
            Get
                Return ResourceManager.GetString("DE86020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86033300() As String
            Get
                Return ResourceManager.GetString("DE86033300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86040000() As String
            Get
                Return ResourceManager.GetString("DE86040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86040060() As String
            Get
                Return ResourceManager.GetString("DE86040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86040061() As String
            Get
                Return ResourceManager.GetString("DE86040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86050000() As String
            Get
                Return ResourceManager.GetString("DE86050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86050200() As String
            Get
                Return ResourceManager.GetString("DE86050200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86050600() As String
            Get
                Return ResourceManager.GetString("DE86050600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86055002() As String
            Get
                Return ResourceManager.GetString("DE86055002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86055462() As String
            Get
                Return ResourceManager.GetString("DE86055462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86055592() As String
            Get
                Return ResourceManager.GetString("DE86055592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86065448() As String
            Get
                Return ResourceManager.GetString("DE86065448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86065468() As String
            Get
                Return ResourceManager.GetString("DE86065468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86065483() As String
            Get
                Return ResourceManager.GetString("DE86065483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86069070() As String
            Get
                Return ResourceManager.GetString("DE86069070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86070000() As String
            Get
                Return ResourceManager.GetString("DE86070000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86070024() As String
            Get
                Return ResourceManager.GetString("DE86070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86070407() As String
            Get
                Return ResourceManager.GetString("DE86070407", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86070424() As String
            Get
                Return ResourceManager.GetString("DE86070424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86080000() As String
            Get
                Return ResourceManager.GetString("DE86080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86080055() As String
            Get
                Return ResourceManager.GetString("DE86080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86080057() As String
            Get
                Return ResourceManager.GetString("DE86080057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86080085() As String
            Get
                Return ResourceManager.GetString("DE86080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86080086() As String
            Get
                Return ResourceManager.GetString("DE86080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86089280() As String
            Get
                Return ResourceManager.GetString("DE86089280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86095484() As String
            Get
                Return ResourceManager.GetString("DE86095484", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86095554() As String
            Get
                Return ResourceManager.GetString("DE86095554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE86095604() As String
            Get
                Return ResourceManager.GetString("DE86095604", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87000000() As String
            Get
                Return ResourceManager.GetString("DE87000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87020086() As String
            Get
                Return ResourceManager.GetString("DE87020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87020087() As String
            Get
                Return ResourceManager.GetString("DE87020087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87020088() As String
            Get
                Return ResourceManager.GetString("DE87020088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87040000() As String
            Get
                Return ResourceManager.GetString("DE87040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87050000() As String
            Get
                Return ResourceManager.GetString("DE87050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87051000() As String
            Get
                Return ResourceManager.GetString("DE87051000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87052000() As String
            Get
                Return ResourceManager.GetString("DE87052000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87054000() As String
            Get
                Return ResourceManager.GetString("DE87054000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87055000() As String
            Get
                Return ResourceManager.GetString("DE87055000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87058000() As String
            Get
                Return ResourceManager.GetString("DE87058000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87069075() As String
            Get
                Return ResourceManager.GetString("DE87069075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87069077() As String
            Get
                Return ResourceManager.GetString("DE87069077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87070000() As String
            Get
                Return ResourceManager.GetString("DE87070000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87070024() As String
            Get
                Return ResourceManager.GetString("DE87070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87070406() As String
            Get
                Return ResourceManager.GetString("DE87070406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87070424() As String
            Get
                Return ResourceManager.GetString("DE87070424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87080000() As String
            Get
                Return ResourceManager.GetString("DE87080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87095824() As String
            Get
                Return ResourceManager.GetString("DE87095824", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87095899() As String
            Get
                Return ResourceManager.GetString("DE87095899", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87095934() As String
            Get
                Return ResourceManager.GetString("DE87095934", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87095974() As String
            Get
                Return ResourceManager.GetString("DE87095974", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87096124() As String
            Get
                Return ResourceManager.GetString("DE87096124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE87096214() As String
            Get
                Return ResourceManager.GetString("DE87096214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEBKDE51XXX() As String
            Get
                Return ResourceManager.GetString("DEBKDE51XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEFFDEFFXXX() As String
            Get
                Return ResourceManager.GetString("DEFFDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEGUDEFFXXX() As String
            Get
                Return ResourceManager.GetString("DEGUDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEHYDE2HXXX() As String
            Get
                Return ResourceManager.GetString("DEHYDE2HXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DELBDE33XXX() As String
            Get
                Return ResourceManager.GetString("DELBDE33XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEPDDEMMXXX() As String
            Get
                Return ResourceManager.GetString("DEPDDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H240() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H241() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H250() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H251() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H252() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H252", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H253() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H254() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H256() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H257() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H258() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H259() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H260() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H261() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H261", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H262() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H263() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H264() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H265() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H268() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H268", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H269() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H269", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H270() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H271() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H272() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H273() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H274() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H275() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H276() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H276", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H277() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H277", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H278() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H279() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H280() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H281() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H281", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H282() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H283() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H283", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H284() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H284", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2H285() As String
            Get
                Return ResourceManager.GetString("DEUTDE2H285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2HP22() As String
            Get
                Return ResourceManager.GetString("DEUTDE2HP22", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2HP23() As String
            Get
                Return ResourceManager.GetString("DEUTDE2HP23", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2HP24() As String
            Get
                Return ResourceManager.GetString("DEUTDE2HP24", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE2HXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE2HXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B265() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B266() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B267() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B268() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B268", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B269() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B269", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B270() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B271() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B272() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B273() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B274() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B275() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B400() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B401() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B403() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B404() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B405() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B406() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B407() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B407", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B408() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B409() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B409", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B413() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B414() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDE3B416() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B416", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
