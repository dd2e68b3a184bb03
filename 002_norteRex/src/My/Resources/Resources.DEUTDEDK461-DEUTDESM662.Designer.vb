Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DEUTDEDK461() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK461", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK462() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK463() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK463", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK464() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK464", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK465() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK465", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK466() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK467() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK468() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK469() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK470() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK471() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK471", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK472() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK473() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK473", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK474() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK475() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK516() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK516", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDKP08() As String
            Get
                Return ResourceManager.GetString("DEUTDEDKP08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDKP09() As String
            Get
                Return ResourceManager.GetString("DEUTDEDKP09", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDKP38() As String
            Get
                Return ResourceManager.GetString("DEUTDEDKP38", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDKXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEDKXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW330() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW331() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW332() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW333() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW334() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW335() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW340() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW341() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW342() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW343() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW344() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW344", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW345() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW346() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW346", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW384() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW385() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW387() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW388() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW389() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW389", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW443() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW443", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW444() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW445() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW445", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW446() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW446", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW447() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW447", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW448() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW449() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW449", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW450() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW451() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW453() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW454() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW456() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW466() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW467() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDW468() As String
            Get
                Return ResourceManager.GetString("DEUTDEDW468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDWP03() As String
            Get
                Return ResourceManager.GetString("DEUTDEDWP03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDWXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEDWXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF500() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF502() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF502", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF503() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF504() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF504", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF505() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF506() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF507() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF508() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF509() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF510() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF511() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF512() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF512", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF513() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF514() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF514", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF515() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF519() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF520() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF521() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF522() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF523() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF524() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF530() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF531() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF532() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF533() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF534() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF540() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF541() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF542() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF543() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF544() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF545() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF546() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF547() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF548() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF549() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF550() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF551() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF552() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF795() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF795", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFF796() As String
            Get
                Return ResourceManager.GetString("DEUTDEFF796", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFFS18() As String
            Get
                Return ResourceManager.GetString("DEUTDEFFS18", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFFS25() As String
            Get
                Return ResourceManager.GetString("DEUTDEFFS25", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFFS26() As String
            Get
                Return ResourceManager.GetString("DEUTDEFFS26", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFFS27() As String
            Get
                Return ResourceManager.GetString("DEUTDEFFS27", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFFSIP() As String
            Get
                Return ResourceManager.GetString("DEUTDEFFSIP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFFVAC() As String
            Get
                Return ResourceManager.GetString("DEUTDEFFVAC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEFFXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB280() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB281() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB281", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB282() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB283() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB283", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB284() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB284", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB285() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB286() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB287() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB287", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB288() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB288", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB289() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB289", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB290() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB291() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB291", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB292() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB292", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB293() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB294() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB295() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB296() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB297() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHB298() As String
            Get
                Return ResourceManager.GetString("DEUTDEHB298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHBP21() As String
            Get
                Return ResourceManager.GetString("DEUTDEHBP21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHBXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEHBXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH200() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH201() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH202() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH203() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH204() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH205() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH206() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH207() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH209() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH209", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH210() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH211() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH212() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH213() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH214() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH215() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH216() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH217() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH219() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH221() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH222() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHH241() As String
            Get
                Return ResourceManager.GetString("DEUTDEHH241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHHP01() As String
            Get
                Return ResourceManager.GetString("DEUTDEHHP01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHHP02() As String
            Get
                Return ResourceManager.GetString("DEUTDEHHP02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHHP34() As String
            Get
                Return ResourceManager.GetString("DEUTDEHHP34", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEHHXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEHHXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM700() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM701() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM702() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM703() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM704() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM705() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM706() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM707() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM708() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM709() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM710() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM711() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM712() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM712", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM713() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM713", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM714() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM714", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM715() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM715", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM716() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM717() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM717", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM720() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM720", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM721() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM721", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM722() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM723() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM723", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM724() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM725() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM725", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM726() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM726", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM727() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM727", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM728() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM729() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM729", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM733() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM734() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM734", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM735() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM736() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM736", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM737() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM741() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM750() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM750", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM751() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM751", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM752() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM752", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM760() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM761() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM761", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM762() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM762", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM763() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM763", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM764() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM764", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM765() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM765", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM766() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM766", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM767() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM767", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM768() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM768", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM769() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM769", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM771() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM771", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM772() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM772", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM773() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM773", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM774() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM774", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM783() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM783", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM790() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM790", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM791() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM791", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMM792() As String
            Get
                Return ResourceManager.GetString("DEUTDEMM792", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMMP15() As String
            Get
                Return ResourceManager.GetString("DEUTDEMMP15", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMMP16() As String
            Get
                Return ResourceManager.GetString("DEUTDEMMP16", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMMP17() As String
            Get
                Return ResourceManager.GetString("DEUTDEMMP17", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMMP19() As String
            Get
                Return ResourceManager.GetString("DEUTDEMMP19", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEMMXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM540() As String
            Get
                Return ResourceManager.GetString("DEUTDESM540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM541() As String
            Get
                Return ResourceManager.GetString("DEUTDESM541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM542() As String
            Get
                Return ResourceManager.GetString("DEUTDESM542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM543() As String
            Get
                Return ResourceManager.GetString("DEUTDESM543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM544() As String
            Get
                Return ResourceManager.GetString("DEUTDESM544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM545() As String
            Get
                Return ResourceManager.GetString("DEUTDESM545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM546() As String
            Get
                Return ResourceManager.GetString("DEUTDESM546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM547() As String
            Get
                Return ResourceManager.GetString("DEUTDESM547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM548() As String
            Get
                Return ResourceManager.GetString("DEUTDESM548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM549() As String
            Get
                Return ResourceManager.GetString("DEUTDESM549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM550() As String
            Get
                Return ResourceManager.GetString("DEUTDESM550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM552() As String
            Get
                Return ResourceManager.GetString("DEUTDESM552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM553() As String
            Get
                Return ResourceManager.GetString("DEUTDESM553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM660() As String
            Get
                Return ResourceManager.GetString("DEUTDESM660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM661() As String
            Get
                Return ResourceManager.GetString("DEUTDESM661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDESM662() As String
            Get
                Return ResourceManager.GetString("DEUTDESM662", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
