Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE60069673() As String
            Get
                Return ResourceManager.GetString("DE60069673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069680() As String
            Get
                Return ResourceManager.GetString("DE60069680", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069685() As String
            Get
                Return ResourceManager.GetString("DE60069685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069705() As String
            Get
                Return ResourceManager.GetString("DE60069705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069706() As String
            Get
                Return ResourceManager.GetString("DE60069706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069710() As String
            Get
                Return ResourceManager.GetString("DE60069710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069714() As String
            Get
                Return ResourceManager.GetString("DE60069714", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069727() As String
            Get
                Return ResourceManager.GetString("DE60069727", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069738() As String
            Get
                Return ResourceManager.GetString("DE60069738", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069766() As String
            Get
                Return ResourceManager.GetString("DE60069766", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069795() As String
            Get
                Return ResourceManager.GetString("DE60069795", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069798() As String
            Get
                Return ResourceManager.GetString("DE60069798", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069817() As String
            Get
                Return ResourceManager.GetString("DE60069817", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069832() As String
            Get
                Return ResourceManager.GetString("DE60069832", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069842() As String
            Get
                Return ResourceManager.GetString("DE60069842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069858() As String
            Get
                Return ResourceManager.GetString("DE60069858", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069860() As String
            Get
                Return ResourceManager.GetString("DE60069860", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069876() As String
            Get
                Return ResourceManager.GetString("DE60069876", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069896() As String
            Get
                Return ResourceManager.GetString("DE60069896", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069904() As String
            Get
                Return ResourceManager.GetString("DE60069904", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069905() As String
            Get
                Return ResourceManager.GetString("DE60069905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069911() As String
            Get
                Return ResourceManager.GetString("DE60069911", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069926() As String
            Get
                Return ResourceManager.GetString("DE60069926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069927() As String
            Get
                Return ResourceManager.GetString("DE60069927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069931() As String
            Get
                Return ResourceManager.GetString("DE60069931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069950() As String
            Get
                Return ResourceManager.GetString("DE60069950", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069976() As String
            Get
                Return ResourceManager.GetString("DE60069976", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60069980() As String
            Get
                Return ResourceManager.GetString("DE60069980", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60070024() As String
            Get
                Return ResourceManager.GetString("DE60070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60070070() As String
            Get
                Return ResourceManager.GetString("DE60070070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60070214() As String
            Get
                Return ResourceManager.GetString("DE60070214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60070224() As String
            Get
                Return ResourceManager.GetString("DE60070224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60080000() As String
            Get
                Return ResourceManager.GetString("DE60080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60080055() As String
            Get
                Return ResourceManager.GetString("DE60080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60080057() As String
            Get
                Return ResourceManager.GetString("DE60080057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60080085() As String
            Get
                Return ResourceManager.GetString("DE60080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60080086() As String
            Get
                Return ResourceManager.GetString("DE60080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60080087() As String
            Get
                Return ResourceManager.GetString("DE60080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60080088() As String
            Get
                Return ResourceManager.GetString("DE60080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60089450() As String
            Get
                Return ResourceManager.GetString("DE60089450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60090100() As String
            Get
                Return ResourceManager.GetString("DE60090100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60090133() As String
            Get
                Return ResourceManager.GetString("DE60090133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60090300() As String
            Get
                Return ResourceManager.GetString("DE60090300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60090700() As String
            Get
                Return ResourceManager.GetString("DE60090700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60090800() As String
            Get
                Return ResourceManager.GetString("DE60090800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60090900() As String
            Get
                Return ResourceManager.GetString("DE60090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60120200() As String
            Get
                Return ResourceManager.GetString("DE60120200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60120500() As String
            Get
                Return ResourceManager.GetString("DE60120500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60133300() As String
            Get
                Return ResourceManager.GetString("DE60133300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60241074() As String
            Get
                Return ResourceManager.GetString("DE60241074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60250010() As String
            Get
                Return ResourceManager.GetString("DE60250010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60261329() As String
            Get
                Return ResourceManager.GetString("DE60261329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60261622() As String
            Get
                Return ResourceManager.GetString("DE60261622", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60261818() As String
            Get
                Return ResourceManager.GetString("DE60261818", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60262063() As String
            Get
                Return ResourceManager.GetString("DE60262063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60262693() As String
            Get
                Return ResourceManager.GetString("DE60262693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60270024() As String
            Get
                Return ResourceManager.GetString("DE60270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60270073() As String
            Get
                Return ResourceManager.GetString("DE60270073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60290110() As String
            Get
                Return ResourceManager.GetString("DE60290110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60291120() As String
            Get
                Return ResourceManager.GetString("DE60291120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60320291() As String
            Get
                Return ResourceManager.GetString("DE60320291", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60340071() As String
            Get
                Return ResourceManager.GetString("DE60340071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60350130() As String
            Get
                Return ResourceManager.GetString("DE60350130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60361923() As String
            Get
                Return ResourceManager.GetString("DE60361923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60380002() As String
            Get
                Return ResourceManager.GetString("DE60380002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60390000() As String
            Get
                Return ResourceManager.GetString("DE60390000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60390300() As String
            Get
                Return ResourceManager.GetString("DE60390300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60391310() As String
            Get
                Return ResourceManager.GetString("DE60391310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60391420() As String
            Get
                Return ResourceManager.GetString("DE60391420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60420000() As String
            Get
                Return ResourceManager.GetString("DE60420000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60420020() As String
            Get
                Return ResourceManager.GetString("DE60420020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60420021() As String
            Get
                Return ResourceManager.GetString("DE60420021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60420186() As String
            Get
                Return ResourceManager.GetString("DE60420186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60422000() As String
            Get
                Return ResourceManager.GetString("DE60422000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60440073() As String
            Get
                Return ResourceManager.GetString("DE60440073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60450050() As String
            Get
                Return ResourceManager.GetString("DE60450050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60460142() As String
            Get
                Return ResourceManager.GetString("DE60460142", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60462808() As String
            Get
                Return ResourceManager.GetString("DE60462808", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60470024() As String
            Get
                Return ResourceManager.GetString("DE60470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60470082() As String
            Get
                Return ResourceManager.GetString("DE60470082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60480008() As String
            Get
                Return ResourceManager.GetString("DE60480008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60490150() As String
            Get
                Return ResourceManager.GetString("DE60490150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60491430() As String
            Get
                Return ResourceManager.GetString("DE60491430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60661906() As String
            Get
                Return ResourceManager.GetString("DE60661906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60663084() As String
            Get
                Return ResourceManager.GetString("DE60663084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60670024() As String
            Get
                Return ResourceManager.GetString("DE60670024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE60670070() As String
            Get
                Return ResourceManager.GetString("DE60670070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61030000() As String
            Get
                Return ResourceManager.GetString("DE61030000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61040014() As String
            Get
                Return ResourceManager.GetString("DE61040014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61050000() As String
            Get
                Return ResourceManager.GetString("DE61050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61060500() As String
            Get
                Return ResourceManager.GetString("DE61060500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61070024() As String
            Get
                Return ResourceManager.GetString("DE61070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61070078() As String
            Get
                Return ResourceManager.GetString("DE61070078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61080006() As String
            Get
                Return ResourceManager.GetString("DE61080006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61091200() As String
            Get
                Return ResourceManager.GetString("DE61091200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61120286() As String
            Get
                Return ResourceManager.GetString("DE61120286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61140071() As String
            Get
                Return ResourceManager.GetString("DE61140071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61150020() As String
            Get
                Return ResourceManager.GetString("DE61150020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61161696() As String
            Get
                Return ResourceManager.GetString("DE61161696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61170024() As String
            Get
                Return ResourceManager.GetString("DE61170024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61170076() As String
            Get
                Return ResourceManager.GetString("DE61170076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61180004() As String
            Get
                Return ResourceManager.GetString("DE61180004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61190110() As String
            Get
                Return ResourceManager.GetString("DE61190110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61191310() As String
            Get
                Return ResourceManager.GetString("DE61191310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61240048() As String
            Get
                Return ResourceManager.GetString("DE61240048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61261213() As String
            Get
                Return ResourceManager.GetString("DE61261213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61261339() As String
            Get
                Return ResourceManager.GetString("DE61261339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61262258() As String
            Get
                Return ResourceManager.GetString("DE61262258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61262345() As String
            Get
                Return ResourceManager.GetString("DE61262345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61281007() As String
            Get
                Return ResourceManager.GetString("DE61281007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61290120() As String
            Get
                Return ResourceManager.GetString("DE61290120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61340079() As String
            Get
                Return ResourceManager.GetString("DE61340079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61361722() As String
            Get
                Return ResourceManager.GetString("DE61361722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61361975() As String
            Get
                Return ResourceManager.GetString("DE61361975", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61370024() As String
            Get
                Return ResourceManager.GetString("DE61370024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61370086() As String
            Get
                Return ResourceManager.GetString("DE61370086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61390140() As String
            Get
                Return ResourceManager.GetString("DE61390140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61391410() As String
            Get
                Return ResourceManager.GetString("DE61391410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61420086() As String
            Get
                Return ResourceManager.GetString("DE61420086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61440086() As String
            Get
                Return ResourceManager.GetString("DE61440086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61450050() As String
            Get
                Return ResourceManager.GetString("DE61450050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61480001() As String
            Get
                Return ResourceManager.GetString("DE61480001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61490150() As String
            Get
                Return ResourceManager.GetString("DE61490150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE61491010() As String
            Get
                Return ResourceManager.GetString("DE61491010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62020000() As String
            Get
                Return ResourceManager.GetString("DE62020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62040060() As String
            Get
                Return ResourceManager.GetString("DE62040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62050000() As String
            Get
                Return ResourceManager.GetString("DE62050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62061991() As String
            Get
                Return ResourceManager.GetString("DE62061991", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62062215() As String
            Get
                Return ResourceManager.GetString("DE62062215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62062643() As String
            Get
                Return ResourceManager.GetString("DE62062643", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62063263() As String
            Get
                Return ResourceManager.GetString("DE62063263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62070024() As String
            Get
                Return ResourceManager.GetString("DE62070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62070081() As String
            Get
                Return ResourceManager.GetString("DE62070081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62080012() As String
            Get
                Return ResourceManager.GetString("DE62080012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62090100() As String
            Get
                Return ResourceManager.GetString("DE62090100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62091400() As String
            Get
                Return ResourceManager.GetString("DE62091400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62091600() As String
            Get
                Return ResourceManager.GetString("DE62091600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62091800() As String
            Get
                Return ResourceManager.GetString("DE62091800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62220000() As String
            Get
                Return ResourceManager.GetString("DE62220000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62240048() As String
            Get
                Return ResourceManager.GetString("DE62240048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62250030() As String
            Get
                Return ResourceManager.GetString("DE62250030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62251550() As String
            Get
                Return ResourceManager.GetString("DE62251550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62280012() As String
            Get
                Return ResourceManager.GetString("DE62280012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62290110() As String
            Get
                Return ResourceManager.GetString("DE62290110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62291020() As String
            Get
                Return ResourceManager.GetString("DE62291020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE62391420() As String
            Get
                Return ResourceManager.GetString("DE62391420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63000000() As String
            Get
                Return ResourceManager.GetString("DE63000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63020086() As String
            Get
                Return ResourceManager.GetString("DE63020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63040053() As String
            Get
                Return ResourceManager.GetString("DE63040053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63050000() As String
            Get
                Return ResourceManager.GetString("DE63050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63061486() As String
            Get
                Return ResourceManager.GetString("DE63061486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63070024() As String
            Get
                Return ResourceManager.GetString("DE63070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63070088() As String
            Get
                Return ResourceManager.GetString("DE63070088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63080015() As String
            Get
                Return ResourceManager.GetString("DE63080015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63080085() As String
            Get
                Return ResourceManager.GetString("DE63080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63090100() As String
            Get
                Return ResourceManager.GetString("DE63090100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63091010() As String
            Get
                Return ResourceManager.GetString("DE63091010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63091200() As String
            Get
                Return ResourceManager.GetString("DE63091200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63091300() As String
            Get
                Return ResourceManager.GetString("DE63091300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63220090() As String
            Get
                Return ResourceManager.GetString("DE63220090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63240016() As String
            Get
                Return ResourceManager.GetString("DE63240016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63250030() As String
            Get
                Return ResourceManager.GetString("DE63250030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE63290110() As String
            Get
                Return ResourceManager.GetString("DE63290110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64000000() As String
            Get
                Return ResourceManager.GetString("DE64000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64020186() As String
            Get
                Return ResourceManager.GetString("DE64020186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64040033() As String
            Get
                Return ResourceManager.GetString("DE64040033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64040045() As String
            Get
                Return ResourceManager.GetString("DE64040045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64050000() As String
            Get
                Return ResourceManager.GetString("DE64050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64061854() As String
            Get
                Return ResourceManager.GetString("DE64061854", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64070024() As String
            Get
                Return ResourceManager.GetString("DE64070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64070085() As String
            Get
                Return ResourceManager.GetString("DE64070085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64070215() As String
            Get
                Return ResourceManager.GetString("DE64070215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64070224() As String
            Get
                Return ResourceManager.GetString("DE64070224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64080014() As String
            Get
                Return ResourceManager.GetString("DE64080014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64090100() As String
            Get
                Return ResourceManager.GetString("DE64090100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64091200() As String
            Get
                Return ResourceManager.GetString("DE64091200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64091300() As String
            Get
                Return ResourceManager.GetString("DE64091300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64140036() As String
            Get
                Return ResourceManager.GetString("DE64140036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64150020() As String
            Get
                Return ResourceManager.GetString("DE64150020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64161397() As String
            Get
                Return ResourceManager.GetString("DE64161397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64161608() As String
            Get
                Return ResourceManager.GetString("DE64161608", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64161956() As String
            Get
                Return ResourceManager.GetString("DE64161956", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64163225() As String
            Get
                Return ResourceManager.GetString("DE64163225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64180014() As String
            Get
                Return ResourceManager.GetString("DE64180014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64190110() As String
            Get
                Return ResourceManager.GetString("DE64190110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64191030() As String
            Get
                Return ResourceManager.GetString("DE64191030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64191700() As String
            Get
                Return ResourceManager.GetString("DE64191700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64240048() As String
            Get
                Return ResourceManager.GetString("DE64240048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64240071() As String
            Get
                Return ResourceManager.GetString("DE64240071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64250040() As String
            Get
                Return ResourceManager.GetString("DE64250040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64251060() As String
            Get
                Return ResourceManager.GetString("DE64251060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64261363() As String
            Get
                Return ResourceManager.GetString("DE64261363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64261626() As String
            Get
                Return ResourceManager.GetString("DE64261626", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64261853() As String
            Get
                Return ResourceManager.GetString("DE64261853", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64262408() As String
            Get
                Return ResourceManager.GetString("DE64262408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64290120() As String
            Get
                Return ResourceManager.GetString("DE64290120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64291010() As String
            Get
                Return ResourceManager.GetString("DE64291010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64291420() As String
            Get
                Return ResourceManager.GetString("DE64291420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64292020() As String
            Get
                Return ResourceManager.GetString("DE64292020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64292310() As String
            Get
                Return ResourceManager.GetString("DE64292310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64350070() As String
            Get
                Return ResourceManager.GetString("DE64350070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64361359() As String
            Get
                Return ResourceManager.GetString("DE64361359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64380011() As String
            Get
                Return ResourceManager.GetString("DE64380011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE64390130() As String
            Get
                Return ResourceManager.GetString("DE64390130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65020186() As String
            Get
                Return ResourceManager.GetString("DE65020186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65040073() As String
            Get
                Return ResourceManager.GetString("DE65040073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65050110() As String
            Get
                Return ResourceManager.GetString("DE65050110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65061219() As String
            Get
                Return ResourceManager.GetString("DE65061219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65062577() As String
            Get
                Return ResourceManager.GetString("DE65062577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65063086() As String
            Get
                Return ResourceManager.GetString("DE65063086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65070024() As String
            Get
                Return ResourceManager.GetString("DE65070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65070084() As String
            Get
                Return ResourceManager.GetString("DE65070084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65080009() As String
            Get
                Return ResourceManager.GetString("DE65080009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65090100() As String
            Get
                Return ResourceManager.GetString("DE65090100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65091040() As String
            Get
                Return ResourceManager.GetString("DE65091040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65091300() As String
            Get
                Return ResourceManager.GetString("DE65091300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65091600() As String
            Get
                Return ResourceManager.GetString("DE65091600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65092010() As String
            Get
                Return ResourceManager.GetString("DE65092010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65092200() As String
            Get
                Return ResourceManager.GetString("DE65092200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65093020() As String
            Get
                Return ResourceManager.GetString("DE65093020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65110200() As String
            Get
                Return ResourceManager.GetString("DE65110200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65140072() As String
            Get
                Return ResourceManager.GetString("DE65140072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65161497() As String
            Get
                Return ResourceManager.GetString("DE65161497", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65162832() As String
            Get
                Return ResourceManager.GetString("DE65162832", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65180005() As String
            Get
                Return ResourceManager.GetString("DE65180005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65190110() As String
            Get
                Return ResourceManager.GetString("DE65190110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65191500() As String
            Get
                Return ResourceManager.GetString("DE65191500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65340004() As String
            Get
                Return ResourceManager.GetString("DE65340004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65341204() As String
            Get
                Return ResourceManager.GetString("DE65341204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65351050() As String
            Get
                Return ResourceManager.GetString("DE65351050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65351260() As String
            Get
                Return ResourceManager.GetString("DE65351260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65361469() As String
            Get
                Return ResourceManager.GetString("DE65361469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65361898() As String
            Get
                Return ResourceManager.GetString("DE65361898", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65361989() As String
            Get
                Return ResourceManager.GetString("DE65361989", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65362499() As String
            Get
                Return ResourceManager.GetString("DE65362499", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65370024() As String
            Get
                Return ResourceManager.GetString("DE65370024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65370075() As String
            Get
                Return ResourceManager.GetString("DE65370075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65380003() As String
            Get
                Return ResourceManager.GetString("DE65380003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65390120() As String
            Get
                Return ResourceManager.GetString("DE65390120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65391210() As String
            Get
                Return ResourceManager.GetString("DE65391210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65392030() As String
            Get
                Return ResourceManager.GetString("DE65392030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65440087() As String
            Get
                Return ResourceManager.GetString("DE65440087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65450070() As String
            Get
                Return ResourceManager.GetString("DE65450070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65461878() As String
            Get
                Return ResourceManager.GetString("DE65461878", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65462231() As String
            Get
                Return ResourceManager.GetString("DE65462231", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65491320() As String
            Get
                Return ResourceManager.GetString("DE65491320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE65491510() As String
            Get
                Return ResourceManager.GetString("DE65491510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66000000() As String
            Get
                Return ResourceManager.GetString("DE66000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66010075() As String
            Get
                Return ResourceManager.GetString("DE66010075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66010200() As String
            Get
                Return ResourceManager.GetString("DE66010200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66010700() As String
            Get
                Return ResourceManager.GetString("DE66010700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66020020() As String
            Get
                Return ResourceManager.GetString("DE66020020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66020286() As String
            Get
                Return ResourceManager.GetString("DE66020286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66020500() As String
            Get
                Return ResourceManager.GetString("DE66020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66020566() As String
            Get
                Return ResourceManager.GetString("DE66020566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66030600() As String
            Get
                Return ResourceManager.GetString("DE66030600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66040018() As String
            Get
                Return ResourceManager.GetString("DE66040018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66040026() As String
            Get
                Return ResourceManager.GetString("DE66040026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66050000() As String
            Get
                Return ResourceManager.GetString("DE66050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66050101() As String
            Get
                Return ResourceManager.GetString("DE66050101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66051220() As String
            Get
                Return ResourceManager.GetString("DE66051220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE66060000() As String
            Get
                Return ResourceManager.GetString("DE66060000", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
