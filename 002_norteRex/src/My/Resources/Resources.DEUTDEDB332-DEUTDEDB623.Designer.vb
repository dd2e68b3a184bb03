Namespace My.Resources

    Friend Module Resources

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property DEUTDEDB332() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB333() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB334() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB335() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB340() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB341() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB342() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB343() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB344() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB344", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB345() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB346() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB346", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB350() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB351() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB351", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB352() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB352", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB353() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB354() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB355() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB356() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB356", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB357() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB357", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB358() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB358", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB360() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB362() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB365() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB366() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB366", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB370() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB371() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB372() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB373() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB375() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB377() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB377", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB378() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB378", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB379() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB379", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB380() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB383() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB383", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB384() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB385() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB386() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB387() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB388() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB389() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB389", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB390() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB391() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB391", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB392() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB393() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB394() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB395() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB396() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB397() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB398() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB398", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB399() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB400() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB401() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB403() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB404() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB405() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB406() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB407() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB407", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB408() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB409() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB409", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB410() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB412() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB413() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB414() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB416() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB417() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB418() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB418", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB420() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB421() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB422() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB423() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB423", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB424() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB425() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB426() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB428() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB429() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB429", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB430() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB431() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB431", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB432() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB432", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB433() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB434() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB440() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB441() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB442() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB443() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB443", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB444() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB445() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB445", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB446() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB446", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB447() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB447", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB448() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB449() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB449", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB450() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB451() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB453() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB454() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB456() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB460() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB461() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB461", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB462() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB463() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB463", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB464() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB464", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB465() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB465", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB466() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB467() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB468() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB469() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB470() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB471() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB471", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB472() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB473() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB473", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB474() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB475() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB476() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB476", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB477() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB477", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB478() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB478", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB480() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB481() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB483() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB484() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB484", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB485() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB485", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB486() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB487() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB488() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB488", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB489() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB490() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB491() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB491", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB492() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB492", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB493() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB493", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB494() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB495() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB500() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB502() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB502", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB503() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB504() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB504", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB505() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB506() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB507() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB508() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB509() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB510() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB511() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB512() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB512", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB513() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB514() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB514", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB515() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB516() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB516", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB518() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB519() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB520() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB521() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB522() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB523() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB524() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB525() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB525", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB526() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB527() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB527", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB528() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB529() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB530() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB531() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB533() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB534() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB535() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB536() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB537() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB538() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB539() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB539", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB540() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB541() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB542() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB543() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB544() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB545() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB546() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB547() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB548() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB549() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB550() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB551() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB552() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB553() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB554() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB555() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB560() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB560", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB561() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB561", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB562() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB562", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB563() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB563", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB570() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB571() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB572() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB573() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB573", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB574() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB574", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB575() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB576() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB576", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB577() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB578() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB579() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB579", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB580() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB585() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB585", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB586() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB586", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB587() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB587", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB588() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB588", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB589() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB589", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB590() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB590", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB595() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB595", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB602() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB602", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB603() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB603", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB604() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB604", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB605() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB605", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB606() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB606", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB608() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB608", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB609() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB609", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB610() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB610", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB611() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB611", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB612() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB612", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB613() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB613", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB614() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB614", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB615() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB615", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB616() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB616", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB617() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB617", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB618() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB618", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB619() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB619", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB620() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB621() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB622() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB622", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB623() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB623", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
