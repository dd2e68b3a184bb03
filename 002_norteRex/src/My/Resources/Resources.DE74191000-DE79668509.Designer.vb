Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE74191000() As String
            Get
                Return ResourceManager.GetString("DE74191000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74220075() As String
            Get
                Return ResourceManager.GetString("DE74220075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74221170() As String
            Get
                Return ResourceManager.GetString("DE74221170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74240062() As String
            Get
                Return ResourceManager.GetString("DE74240062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74250000() As String
            Get
                Return ResourceManager.GetString("DE74250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74251020() As String
            Get
                Return ResourceManager.GetString("DE74251020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74260110() As String
            Get
                Return ResourceManager.GetString("DE74260110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74261024() As String
            Get
                Return ResourceManager.GetString("DE74261024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74290000() As String
            Get
                Return ResourceManager.GetString("DE74290000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74290100() As String
            Get
                Return ResourceManager.GetString("DE74290100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74320073() As String
            Get
                Return ResourceManager.GetString("DE74320073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74340077() As String
            Get
                Return ResourceManager.GetString("DE74340077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74350000() As String
            Get
                Return ResourceManager.GetString("DE74350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74351430() As String
            Get
                Return ResourceManager.GetString("DE74351430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74351740() As String
            Get
                Return ResourceManager.GetString("DE74351740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74361211() As String
            Get
                Return ResourceManager.GetString("DE74361211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74362663() As String
            Get
                Return ResourceManager.GetString("DE74362663", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74364689() As String
            Get
                Return ResourceManager.GetString("DE74364689", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74366666() As String
            Get
                Return ResourceManager.GetString("DE74366666", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74369068() As String
            Get
                Return ResourceManager.GetString("DE74369068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74369088() As String
            Get
                Return ResourceManager.GetString("DE74369088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74369130() As String
            Get
                Return ResourceManager.GetString("DE74369130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74369146() As String
            Get
                Return ResourceManager.GetString("DE74369146", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74369656() As String
            Get
                Return ResourceManager.GetString("DE74369656", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74369662() As String
            Get
                Return ResourceManager.GetString("DE74369662", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74369704() As String
            Get
                Return ResourceManager.GetString("DE74369704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74380007() As String
            Get
                Return ResourceManager.GetString("DE74380007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74390000() As String
            Get
                Return ResourceManager.GetString("DE74390000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74391300() As String
            Get
                Return ResourceManager.GetString("DE74391300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74391400() As String
            Get
                Return ResourceManager.GetString("DE74391400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE74392300() As String
            Get
                Return ResourceManager.GetString("DE74392300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75000000() As String
            Get
                Return ResourceManager.GetString("DE75000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75020073() As String
            Get
                Return ResourceManager.GetString("DE75020073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75021174() As String
            Get
                Return ResourceManager.GetString("DE75021174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75040062() As String
            Get
                Return ResourceManager.GetString("DE75040062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75050000() As String
            Get
                Return ResourceManager.GetString("DE75050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75051040() As String
            Get
                Return ResourceManager.GetString("DE75051040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75051565() As String
            Get
                Return ResourceManager.GetString("DE75051565", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75060150() As String
            Get
                Return ResourceManager.GetString("DE75060150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75061168() As String
            Get
                Return ResourceManager.GetString("DE75061168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75061851() As String
            Get
                Return ResourceManager.GetString("DE75061851", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75062026() As String
            Get
                Return ResourceManager.GetString("DE75062026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069014() As String
            Get
                Return ResourceManager.GetString("DE75069014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069015() As String
            Get
                Return ResourceManager.GetString("DE75069015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069020() As String
            Get
                Return ResourceManager.GetString("DE75069020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069038() As String
            Get
                Return ResourceManager.GetString("DE75069038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069050() As String
            Get
                Return ResourceManager.GetString("DE75069050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069055() As String
            Get
                Return ResourceManager.GetString("DE75069055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069061() As String
            Get
                Return ResourceManager.GetString("DE75069061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069078() As String
            Get
                Return ResourceManager.GetString("DE75069078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069081() As String
            Get
                Return ResourceManager.GetString("DE75069081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069094() As String
            Get
                Return ResourceManager.GetString("DE75069094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069110() As String
            Get
                Return ResourceManager.GetString("DE75069110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75069171() As String
            Get
                Return ResourceManager.GetString("DE75069171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75070013() As String
            Get
                Return ResourceManager.GetString("DE75070013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75070024() As String
            Get
                Return ResourceManager.GetString("DE75070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75080003() As String
            Get
                Return ResourceManager.GetString("DE75080003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75090000() As String
            Get
                Return ResourceManager.GetString("DE75090000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75090300() As String
            Get
                Return ResourceManager.GetString("DE75090300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75090500() As String
            Get
                Return ResourceManager.GetString("DE75090500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75090900() As String
            Get
                Return ResourceManager.GetString("DE75090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75091400() As String
            Get
                Return ResourceManager.GetString("DE75091400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75220070() As String
            Get
                Return ResourceManager.GetString("DE75220070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75240000() As String
            Get
                Return ResourceManager.GetString("DE75240000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75250000() As String
            Get
                Return ResourceManager.GetString("DE75250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75261700() As String
            Get
                Return ResourceManager.GetString("DE75261700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75290000() As String
            Get
                Return ResourceManager.GetString("DE75290000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75320075() As String
            Get
                Return ResourceManager.GetString("DE75320075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75340090() As String
            Get
                Return ResourceManager.GetString("DE75340090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75350000() As String
            Get
                Return ResourceManager.GetString("DE75350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75351960() As String
            Get
                Return ResourceManager.GetString("DE75351960", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75360011() As String
            Get
                Return ResourceManager.GetString("DE75360011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75362039() As String
            Get
                Return ResourceManager.GetString("DE75362039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75363189() As String
            Get
                Return ResourceManager.GetString("DE75363189", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE75390000() As String
            Get
                Return ResourceManager.GetString("DE75390000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76000000() As String
            Get
                Return ResourceManager.GetString("DE76000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76010085() As String
            Get
                Return ResourceManager.GetString("DE76010085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76020070() As String
            Get
                Return ResourceManager.GetString("DE76020070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76020099() As String
            Get
                Return ResourceManager.GetString("DE76020099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76026000() As String
            Get
                Return ResourceManager.GetString("DE76026000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76030080() As String
            Get
                Return ResourceManager.GetString("DE76030080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76030600() As String
            Get
                Return ResourceManager.GetString("DE76030600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76030800() As String
            Get
                Return ResourceManager.GetString("DE76030800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76032000() As String
            Get
                Return ResourceManager.GetString("DE76032000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76032001() As String
            Get
                Return ResourceManager.GetString("DE76032001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76035000() As String
            Get
                Return ResourceManager.GetString("DE76035000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76040060() As String
            Get
                Return ResourceManager.GetString("DE76040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76040061() As String
            Get
                Return ResourceManager.GetString("DE76040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76040062() As String
            Get
                Return ResourceManager.GetString("DE76040062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76040065() As String
            Get
                Return ResourceManager.GetString("DE76040065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76050000() As String
            Get
                Return ResourceManager.GetString("DE76050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76050101() As String
            Get
                Return ResourceManager.GetString("DE76050101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76052080() As String
            Get
                Return ResourceManager.GetString("DE76052080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76060000() As String
            Get
                Return ResourceManager.GetString("DE76060000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76060618() As String
            Get
                Return ResourceManager.GetString("DE76060618", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76060620() As String
            Get
                Return ResourceManager.GetString("DE76060620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76061025() As String
            Get
                Return ResourceManager.GetString("DE76061025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76061482() As String
            Get
                Return ResourceManager.GetString("DE76061482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069369() As String
            Get
                Return ResourceManager.GetString("DE76069369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069372() As String
            Get
                Return ResourceManager.GetString("DE76069372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069378() As String
            Get
                Return ResourceManager.GetString("DE76069378", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069404() As String
            Get
                Return ResourceManager.GetString("DE76069404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069409() As String
            Get
                Return ResourceManager.GetString("DE76069409", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069410() As String
            Get
                Return ResourceManager.GetString("DE76069410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069440() As String
            Get
                Return ResourceManager.GetString("DE76069440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069441() As String
            Get
                Return ResourceManager.GetString("DE76069441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069448() As String
            Get
                Return ResourceManager.GetString("DE76069448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069449() As String
            Get
                Return ResourceManager.GetString("DE76069449", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069462() As String
            Get
                Return ResourceManager.GetString("DE76069462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069468() As String
            Get
                Return ResourceManager.GetString("DE76069468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069486() As String
            Get
                Return ResourceManager.GetString("DE76069486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069512() As String
            Get
                Return ResourceManager.GetString("DE76069512", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069553() As String
            Get
                Return ResourceManager.GetString("DE76069553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069559() As String
            Get
                Return ResourceManager.GetString("DE76069559", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069564() As String
            Get
                Return ResourceManager.GetString("DE76069564", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069576() As String
            Get
                Return ResourceManager.GetString("DE76069576", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069602() As String
            Get
                Return ResourceManager.GetString("DE76069602", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069611() As String
            Get
                Return ResourceManager.GetString("DE76069611", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069635() As String
            Get
                Return ResourceManager.GetString("DE76069635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069663() As String
            Get
                Return ResourceManager.GetString("DE76069663", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76069669() As String
            Get
                Return ResourceManager.GetString("DE76069669", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76070012() As String
            Get
                Return ResourceManager.GetString("DE76070012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76070024() As String
            Get
                Return ResourceManager.GetString("DE76070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76070324() As String
            Get
                Return ResourceManager.GetString("DE76070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76070361() As String
            Get
                Return ResourceManager.GetString("DE76070361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76080040() As String
            Get
                Return ResourceManager.GetString("DE76080040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76080053() As String
            Get
                Return ResourceManager.GetString("DE76080053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76080055() As String
            Get
                Return ResourceManager.GetString("DE76080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76080085() As String
            Get
                Return ResourceManager.GetString("DE76080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76080086() As String
            Get
                Return ResourceManager.GetString("DE76080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76089480() As String
            Get
                Return ResourceManager.GetString("DE76089480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76089482() As String
            Get
                Return ResourceManager.GetString("DE76089482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76090400() As String
            Get
                Return ResourceManager.GetString("DE76090400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76090500() As String
            Get
                Return ResourceManager.GetString("DE76090500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76090900() As String
            Get
                Return ResourceManager.GetString("DE76090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76211900() As String
            Get
                Return ResourceManager.GetString("DE76211900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76220073() As String
            Get
                Return ResourceManager.GetString("DE76220073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76230000() As String
            Get
                Return ResourceManager.GetString("DE76230000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76240011() As String
            Get
                Return ResourceManager.GetString("DE76240011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76250000() As String
            Get
                Return ResourceManager.GetString("DE76250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76251020() As String
            Get
                Return ResourceManager.GetString("DE76251020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76260451() As String
            Get
                Return ResourceManager.GetString("DE76260451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76320072() As String
            Get
                Return ResourceManager.GetString("DE76320072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76340061() As String
            Get
                Return ResourceManager.GetString("DE76340061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76350000() As String
            Get
                Return ResourceManager.GetString("DE76350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76351040() As String
            Get
                Return ResourceManager.GetString("DE76351040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76351560() As String
            Get
                Return ResourceManager.GetString("DE76351560", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76360033() As String
            Get
                Return ResourceManager.GetString("DE76360033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76391000() As String
            Get
                Return ResourceManager.GetString("DE76391000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76420080() As String
            Get
                Return ResourceManager.GetString("DE76420080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76450000() As String
            Get
                Return ResourceManager.GetString("DE76450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76460015() As String
            Get
                Return ResourceManager.GetString("DE76460015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76461485() As String
            Get
                Return ResourceManager.GetString("DE76461485", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76520071() As String
            Get
                Return ResourceManager.GetString("DE76520071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76550000() As String
            Get
                Return ResourceManager.GetString("DE76550000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76551020() As String
            Get
                Return ResourceManager.GetString("DE76551020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76551540() As String
            Get
                Return ResourceManager.GetString("DE76551540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76551860() As String
            Get
                Return ResourceManager.GetString("DE76551860", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76560060() As String
            Get
                Return ResourceManager.GetString("DE76560060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE76591000() As String
            Get
                Return ResourceManager.GetString("DE76591000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77020070() As String
            Get
                Return ResourceManager.GetString("DE77020070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77040080() As String
            Get
                Return ResourceManager.GetString("DE77040080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77050000() As String
            Get
                Return ResourceManager.GetString("DE77050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77060100() As String
            Get
                Return ResourceManager.GetString("DE77060100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77061004() As String
            Get
                Return ResourceManager.GetString("DE77061004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77061425() As String
            Get
                Return ResourceManager.GetString("DE77061425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77062014() As String
            Get
                Return ResourceManager.GetString("DE77062014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77062139() As String
            Get
                Return ResourceManager.GetString("DE77062139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069044() As String
            Get
                Return ResourceManager.GetString("DE77069044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069051() As String
            Get
                Return ResourceManager.GetString("DE77069051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069052() As String
            Get
                Return ResourceManager.GetString("DE77069052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069091() As String
            Get
                Return ResourceManager.GetString("DE77069091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069461() As String
            Get
                Return ResourceManager.GetString("DE77069461", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069739() As String
            Get
                Return ResourceManager.GetString("DE77069739", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069764() As String
            Get
                Return ResourceManager.GetString("DE77069764", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069782() As String
            Get
                Return ResourceManager.GetString("DE77069782", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069836() As String
            Get
                Return ResourceManager.GetString("DE77069836", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069868() As String
            Get
                Return ResourceManager.GetString("DE77069868", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069870() As String
            Get
                Return ResourceManager.GetString("DE77069870", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069906() As String
            Get
                Return ResourceManager.GetString("DE77069906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77069908() As String
            Get
                Return ResourceManager.GetString("DE77069908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77091800() As String
            Get
                Return ResourceManager.GetString("DE77091800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77120073() As String
            Get
                Return ResourceManager.GetString("DE77120073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77140061() As String
            Get
                Return ResourceManager.GetString("DE77140061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77150000() As String
            Get
                Return ResourceManager.GetString("DE77150000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77190000() As String
            Get
                Return ResourceManager.GetString("DE77190000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77300000() As String
            Get
                Return ResourceManager.GetString("DE77300000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77320072() As String
            Get
                Return ResourceManager.GetString("DE77320072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77322200() As String
            Get
                Return ResourceManager.GetString("DE77322200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77340076() As String
            Get
                Return ResourceManager.GetString("DE77340076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77350110() As String
            Get
                Return ResourceManager.GetString("DE77350110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77363749() As String
            Get
                Return ResourceManager.GetString("DE77363749", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE77365792() As String
            Get
                Return ResourceManager.GetString("DE77365792", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78020070() As String
            Get
                Return ResourceManager.GetString("DE78020070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78040081() As String
            Get
                Return ResourceManager.GetString("DE78040081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78050000() As String
            Get
                Return ResourceManager.GetString("DE78050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78055050() As String
            Get
                Return ResourceManager.GetString("DE78055050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78060896() As String
            Get
                Return ResourceManager.GetString("DE78060896", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78140000() As String
            Get
                Return ResourceManager.GetString("DE78140000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78160069() As String
            Get
                Return ResourceManager.GetString("DE78160069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78161575() As String
            Get
                Return ResourceManager.GetString("DE78161575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78320076() As String
            Get
                Return ResourceManager.GetString("DE78320076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78340091() As String
            Get
                Return ResourceManager.GetString("DE78340091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78350000() As String
            Get
                Return ResourceManager.GetString("DE78350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE78360000() As String
            Get
                Return ResourceManager.GetString("DE78360000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79000000() As String
            Get
                Return ResourceManager.GetString("DE79000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79020076() As String
            Get
                Return ResourceManager.GetString("DE79020076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79030001() As String
            Get
                Return ResourceManager.GetString("DE79030001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79032038() As String
            Get
                Return ResourceManager.GetString("DE79032038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79040047() As String
            Get
                Return ResourceManager.GetString("DE79040047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79050000() As String
            Get
                Return ResourceManager.GetString("DE79050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79063060() As String
            Get
                Return ResourceManager.GetString("DE79063060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79063122() As String
            Get
                Return ResourceManager.GetString("DE79063122", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79065028() As String
            Get
                Return ResourceManager.GetString("DE79065028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069001() As String
            Get
                Return ResourceManager.GetString("DE79069001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069010() As String
            Get
                Return ResourceManager.GetString("DE79069010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069031() As String
            Get
                Return ResourceManager.GetString("DE79069031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069150() As String
            Get
                Return ResourceManager.GetString("DE79069150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069165() As String
            Get
                Return ResourceManager.GetString("DE79069165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069181() As String
            Get
                Return ResourceManager.GetString("DE79069181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069188() As String
            Get
                Return ResourceManager.GetString("DE79069188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79069213() As String
            Get
                Return ResourceManager.GetString("DE79069213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79070016() As String
            Get
                Return ResourceManager.GetString("DE79070016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79070024() As String
            Get
                Return ResourceManager.GetString("DE79070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79080052() As String
            Get
                Return ResourceManager.GetString("DE79080052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79080085() As String
            Get
                Return ResourceManager.GetString("DE79080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79090000() As String
            Get
                Return ResourceManager.GetString("DE79090000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79161058() As String
            Get
                Return ResourceManager.GetString("DE79161058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79161499() As String
            Get
                Return ResourceManager.GetString("DE79161499", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79190000() As String
            Get
                Return ResourceManager.GetString("DE79190000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79320075() As String
            Get
                Return ResourceManager.GetString("DE79320075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79330111() As String
            Get
                Return ResourceManager.GetString("DE79330111", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79340054() As String
            Get
                Return ResourceManager.GetString("DE79340054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79350000() As String
            Get
                Return ResourceManager.GetString("DE79350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79350101() As String
            Get
                Return ResourceManager.GetString("DE79350101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79351010() As String
            Get
                Return ResourceManager.GetString("DE79351010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79351730() As String
            Get
                Return ResourceManager.GetString("DE79351730", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79353090() As String
            Get
                Return ResourceManager.GetString("DE79353090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79362081() As String
            Get
                Return ResourceManager.GetString("DE79362081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79363016() As String
            Get
                Return ResourceManager.GetString("DE79363016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79363151() As String
            Get
                Return ResourceManager.GetString("DE79363151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79364069() As String
            Get
                Return ResourceManager.GetString("DE79364069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79380051() As String
            Get
                Return ResourceManager.GetString("DE79380051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79520070() As String
            Get
                Return ResourceManager.GetString("DE79520070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79540049() As String
            Get
                Return ResourceManager.GetString("DE79540049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79550000() As String
            Get
                Return ResourceManager.GetString("DE79550000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79561348() As String
            Get
                Return ResourceManager.GetString("DE79561348", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79562514() As String
            Get
                Return ResourceManager.GetString("DE79562514", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79565568() As String
            Get
                Return ResourceManager.GetString("DE79565568", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79567531() As String
            Get
                Return ResourceManager.GetString("DE79567531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79568518() As String
            Get
                Return ResourceManager.GetString("DE79568518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79570024() As String
            Get
                Return ResourceManager.GetString("DE79570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79570051() As String
            Get
                Return ResourceManager.GetString("DE79570051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79570324() As String
            Get
                Return ResourceManager.GetString("DE79570324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79570364() As String
            Get
                Return ResourceManager.GetString("DE79570364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79580099() As String
            Get
                Return ResourceManager.GetString("DE79580099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79589402() As String
            Get
                Return ResourceManager.GetString("DE79589402", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79590000() As String
            Get
                Return ResourceManager.GetString("DE79590000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79650000() As String
            Get
                Return ResourceManager.GetString("DE79650000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79665540() As String
            Get
                Return ResourceManager.GetString("DE79665540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79666548() As String
            Get
                Return ResourceManager.GetString("DE79666548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE79668509() As String
            Get
                Return ResourceManager.GetString("DE79668509", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
