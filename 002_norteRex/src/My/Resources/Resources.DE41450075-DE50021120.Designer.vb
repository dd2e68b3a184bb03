Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE41450075() As String
            Get
                Return ResourceManager.GetString("DE41450075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41451750() As String
            Get
                Return ResourceManager.GetString("DE41451750", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41460116() As String
            Get
                Return ResourceManager.GetString("DE41460116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41462295() As String
            Get
                Return ResourceManager.GetString("DE41462295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41650001() As String
            Get
                Return ResourceManager.GetString("DE41650001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41651770() As String
            Get
                Return ResourceManager.GetString("DE41651770", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41651815() As String
            Get
                Return ResourceManager.GetString("DE41651815", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41651965() As String
            Get
                Return ResourceManager.GetString("DE41651965", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41660124() As String
            Get
                Return ResourceManager.GetString("DE41660124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41661206() As String
            Get
                Return ResourceManager.GetString("DE41661206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41661504() As String
            Get
                Return ResourceManager.GetString("DE41661504", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41661719() As String
            Get
                Return ResourceManager.GetString("DE41661719", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41662465() As String
            Get
                Return ResourceManager.GetString("DE41662465", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41662557() As String
            Get
                Return ResourceManager.GetString("DE41662557", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41663335() As String
            Get
                Return ResourceManager.GetString("DE41663335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41670024() As String
            Get
                Return ResourceManager.GetString("DE41670024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41670027() As String
            Get
                Return ResourceManager.GetString("DE41670027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41670028() As String
            Get
                Return ResourceManager.GetString("DE41670028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41670029() As String
            Get
                Return ResourceManager.GetString("DE41670029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE41670030() As String
            Get
                Return ResourceManager.GetString("DE41670030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42030600() As String
            Get
                Return ResourceManager.GetString("DE42030600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42040040() As String
            Get
                Return ResourceManager.GetString("DE42040040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42050001() As String
            Get
                Return ResourceManager.GetString("DE42050001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42070024() As String
            Get
                Return ResourceManager.GetString("DE42070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42070062() As String
            Get
                Return ResourceManager.GetString("DE42070062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42080082() As String
            Get
                Return ResourceManager.GetString("DE42080082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42260001() As String
            Get
                Return ResourceManager.GetString("DE42260001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42450040() As String
            Get
                Return ResourceManager.GetString("DE42450040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42451220() As String
            Get
                Return ResourceManager.GetString("DE42451220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42461435() As String
            Get
                Return ResourceManager.GetString("DE42461435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42640048() As String
            Get
                Return ResourceManager.GetString("DE42640048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42650150() As String
            Get
                Return ResourceManager.GetString("DE42650150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42651315() As String
            Get
                Return ResourceManager.GetString("DE42651315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42661008() As String
            Get
                Return ResourceManager.GetString("DE42661008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42661088() As String
            Get
                Return ResourceManager.GetString("DE42661088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42661330() As String
            Get
                Return ResourceManager.GetString("DE42661330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42661717() As String
            Get
                Return ResourceManager.GetString("DE42661717", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42662320() As String
            Get
                Return ResourceManager.GetString("DE42662320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42680081() As String
            Get
                Return ResourceManager.GetString("DE42680081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42840005() As String
            Get
                Return ResourceManager.GetString("DE42840005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42850035() As String
            Get
                Return ResourceManager.GetString("DE42850035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42860003() As String
            Get
                Return ResourceManager.GetString("DE42860003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42861239() As String
            Get
                Return ResourceManager.GetString("DE42861239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42861387() As String
            Get
                Return ResourceManager.GetString("DE42861387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42861515() As String
            Get
                Return ResourceManager.GetString("DE42861515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42861608() As String
            Get
                Return ResourceManager.GetString("DE42861608", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42861814() As String
            Get
                Return ResourceManager.GetString("DE42861814", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42862451() As String
            Get
                Return ResourceManager.GetString("DE42862451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42870024() As String
            Get
                Return ResourceManager.GetString("DE42870024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE42870077() As String
            Get
                Return ResourceManager.GetString("DE42870077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43000000() As String
            Get
                Return ResourceManager.GetString("DE43000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43040036() As String
            Get
                Return ResourceManager.GetString("DE43040036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43050001() As String
            Get
                Return ResourceManager.GetString("DE43050001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43051040() As String
            Get
                Return ResourceManager.GetString("DE43051040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43060129() As String
            Get
                Return ResourceManager.GetString("DE43060129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43060967() As String
            Get
                Return ResourceManager.GetString("DE43060967", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43060988() As String
            Get
                Return ResourceManager.GetString("DE43060988", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43070024() As String
            Get
                Return ResourceManager.GetString("DE43070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43070061() As String
            Get
                Return ResourceManager.GetString("DE43070061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43080083() As String
            Get
                Return ResourceManager.GetString("DE43080083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE43250030() As String
            Get
                Return ResourceManager.GetString("DE43250030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44000000() As String
            Get
                Return ResourceManager.GetString("DE44000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44010046() As String
            Get
                Return ResourceManager.GetString("DE44010046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44020090() As String
            Get
                Return ResourceManager.GetString("DE44020090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44040037() As String
            Get
                Return ResourceManager.GetString("DE44040037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44040060() As String
            Get
                Return ResourceManager.GetString("DE44040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44040061() As String
            Get
                Return ResourceManager.GetString("DE44040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44040085() As String
            Get
                Return ResourceManager.GetString("DE44040085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44050000() As String
            Get
                Return ResourceManager.GetString("DE44050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44050199() As String
            Get
                Return ResourceManager.GetString("DE44050199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44060122() As String
            Get
                Return ResourceManager.GetString("DE44060122", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44064406() As String
            Get
                Return ResourceManager.GetString("DE44064406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44070024() As String
            Get
                Return ResourceManager.GetString("DE44070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44070050() As String
            Get
                Return ResourceManager.GetString("DE44070050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44080050() As String
            Get
                Return ResourceManager.GetString("DE44080050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44080055() As String
            Get
                Return ResourceManager.GetString("DE44080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44080057() As String
            Get
                Return ResourceManager.GetString("DE44080057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44080085() As String
            Get
                Return ResourceManager.GetString("DE44080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44089320() As String
            Get
                Return ResourceManager.GetString("DE44089320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44090920() As String
            Get
                Return ResourceManager.GetString("DE44090920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44152370() As String
            Get
                Return ResourceManager.GetString("DE44152370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44152490() As String
            Get
                Return ResourceManager.GetString("DE44152490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44160014() As String
            Get
                Return ResourceManager.GetString("DE44160014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44340037() As String
            Get
                Return ResourceManager.GetString("DE44340037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44350060() As String
            Get
                Return ResourceManager.GetString("DE44350060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44351380() As String
            Get
                Return ResourceManager.GetString("DE44351380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44351740() As String
            Get
                Return ResourceManager.GetString("DE44351740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44361342() As String
            Get
                Return ResourceManager.GetString("DE44361342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44540022() As String
            Get
                Return ResourceManager.GetString("DE44540022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44550045() As String
            Get
                Return ResourceManager.GetString("DE44550045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44551210() As String
            Get
                Return ResourceManager.GetString("DE44551210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44570004() As String
            Get
                Return ResourceManager.GetString("DE44570004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44570024() As String
            Get
                Return ResourceManager.GetString("DE44570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44580070() As String
            Get
                Return ResourceManager.GetString("DE44580070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44580085() As String
            Get
                Return ResourceManager.GetString("DE44580085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44761312() As String
            Get
                Return ResourceManager.GetString("DE44761312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE44761534() As String
            Get
                Return ResourceManager.GetString("DE44761534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45000000() As String
            Get
                Return ResourceManager.GetString("DE45000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45040042() As String
            Get
                Return ResourceManager.GetString("DE45040042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45050001() As String
            Get
                Return ResourceManager.GetString("DE45050001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45051485() As String
            Get
                Return ResourceManager.GetString("DE45051485", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45060009() As String
            Get
                Return ResourceManager.GetString("DE45060009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45061524() As String
            Get
                Return ResourceManager.GetString("DE45061524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45070002() As String
            Get
                Return ResourceManager.GetString("DE45070002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45070024() As String
            Get
                Return ResourceManager.GetString("DE45070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45080060() As String
            Get
                Return ResourceManager.GetString("DE45080060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45240056() As String
            Get
                Return ResourceManager.GetString("DE45240056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45250035() As String
            Get
                Return ResourceManager.GetString("DE45250035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45251480() As String
            Get
                Return ResourceManager.GetString("DE45251480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45251515() As String
            Get
                Return ResourceManager.GetString("DE45251515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45260041() As String
            Get
                Return ResourceManager.GetString("DE45260041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45260475() As String
            Get
                Return ResourceManager.GetString("DE45260475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45261547() As String
            Get
                Return ResourceManager.GetString("DE45261547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45450050() As String
            Get
                Return ResourceManager.GetString("DE45450050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45451060() As String
            Get
                Return ResourceManager.GetString("DE45451060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45451555() As String
            Get
                Return ResourceManager.GetString("DE45451555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45660029() As String
            Get
                Return ResourceManager.GetString("DE45660029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45840026() As String
            Get
                Return ResourceManager.GetString("DE45840026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45841031() As String
            Get
                Return ResourceManager.GetString("DE45841031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45850005() As String
            Get
                Return ResourceManager.GetString("DE45850005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45851020() As String
            Get
                Return ResourceManager.GetString("DE45851020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45851665() As String
            Get
                Return ResourceManager.GetString("DE45851665", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45860033() As String
            Get
                Return ResourceManager.GetString("DE45860033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45861434() As String
            Get
                Return ResourceManager.GetString("DE45861434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE45861617() As String
            Get
                Return ResourceManager.GetString("DE45861617", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46040033() As String
            Get
                Return ResourceManager.GetString("DE46040033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46050001() As String
            Get
                Return ResourceManager.GetString("DE46050001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46051240() As String
            Get
                Return ResourceManager.GetString("DE46051240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46051733() As String
            Get
                Return ResourceManager.GetString("DE46051733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46051875() As String
            Get
                Return ResourceManager.GetString("DE46051875", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46052855() As String
            Get
                Return ResourceManager.GetString("DE46052855", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46053480() As String
            Get
                Return ResourceManager.GetString("DE46053480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46060040() As String
            Get
                Return ResourceManager.GetString("DE46060040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46061724() As String
            Get
                Return ResourceManager.GetString("DE46061724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46062817() As String
            Get
                Return ResourceManager.GetString("DE46062817", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46063405() As String
            Get
                Return ResourceManager.GetString("DE46063405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46070024() As String
            Get
                Return ResourceManager.GetString("DE46070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46070090() As String
            Get
                Return ResourceManager.GetString("DE46070090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46080010() As String
            Get
                Return ResourceManager.GetString("DE46080010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46240016() As String
            Get
                Return ResourceManager.GetString("DE46240016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46250049() As String
            Get
                Return ResourceManager.GetString("DE46250049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46251590() As String
            Get
                Return ResourceManager.GetString("DE46251590", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46251630() As String
            Get
                Return ResourceManager.GetString("DE46251630", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46260023() As String
            Get
                Return ResourceManager.GetString("DE46260023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46261607() As String
            Get
                Return ResourceManager.GetString("DE46261607", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46261822() As String
            Get
                Return ResourceManager.GetString("DE46261822", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46262456() As String
            Get
                Return ResourceManager.GetString("DE46262456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46441003() As String
            Get
                Return ResourceManager.GetString("DE46441003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46451012() As String
            Get
                Return ResourceManager.GetString("DE46451012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46451250() As String
            Get
                Return ResourceManager.GetString("DE46451250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46461126() As String
            Get
                Return ResourceManager.GetString("DE46461126", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46462271() As String
            Get
                Return ResourceManager.GetString("DE46462271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46464453() As String
            Get
                Return ResourceManager.GetString("DE46464453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46640018() As String
            Get
                Return ResourceManager.GetString("DE46640018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46650005() As String
            Get
                Return ResourceManager.GetString("DE46650005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46660022() As String
            Get
                Return ResourceManager.GetString("DE46660022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46670007() As String
            Get
                Return ResourceManager.GetString("DE46670007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46670024() As String
            Get
                Return ResourceManager.GetString("DE46670024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46670204() As String
            Get
                Return ResourceManager.GetString("DE46670204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE46670224() As String
            Get
                Return ResourceManager.GetString("DE46670224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47000000() As String
            Get
                Return ResourceManager.GetString("DE47000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47240047() As String
            Get
                Return ResourceManager.GetString("DE47240047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47250101() As String
            Get
                Return ResourceManager.GetString("DE47250101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47251550() As String
            Get
                Return ResourceManager.GetString("DE47251550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47251740() As String
            Get
                Return ResourceManager.GetString("DE47251740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47260121() As String
            Get
                Return ResourceManager.GetString("DE47260121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47260234() As String
            Get
                Return ResourceManager.GetString("DE47260234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47260307() As String
            Get
                Return ResourceManager.GetString("DE47260307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47261429() As String
            Get
                Return ResourceManager.GetString("DE47261429", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47261603() As String
            Get
                Return ResourceManager.GetString("DE47261603", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47262626() As String
            Get
                Return ResourceManager.GetString("DE47262626", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47262703() As String
            Get
                Return ResourceManager.GetString("DE47262703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47264367() As String
            Get
                Return ResourceManager.GetString("DE47264367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47265383() As String
            Get
                Return ResourceManager.GetString("DE47265383", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47267216() As String
            Get
                Return ResourceManager.GetString("DE47267216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47270024() As String
            Get
                Return ResourceManager.GetString("DE47270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47270029() As String
            Get
                Return ResourceManager.GetString("DE47270029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47460028() As String
            Get
                Return ResourceManager.GetString("DE47460028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47640051() As String
            Get
                Return ResourceManager.GetString("DE47640051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47650130() As String
            Get
                Return ResourceManager.GetString("DE47650130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47651225() As String
            Get
                Return ResourceManager.GetString("DE47651225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47670023() As String
            Get
                Return ResourceManager.GetString("DE47670023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47670024() As String
            Get
                Return ResourceManager.GetString("DE47670024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47670205() As String
            Get
                Return ResourceManager.GetString("DE47670205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47670224() As String
            Get
                Return ResourceManager.GetString("DE47670224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47691200() As String
            Get
                Return ResourceManager.GetString("DE47691200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47840065() As String
            Get
                Return ResourceManager.GetString("DE47840065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47840080() As String
            Get
                Return ResourceManager.GetString("DE47840080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47850065() As String
            Get
                Return ResourceManager.GetString("DE47850065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47852760() As String
            Get
                Return ResourceManager.GetString("DE47852760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47853355() As String
            Get
                Return ResourceManager.GetString("DE47853355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47853520() As String
            Get
                Return ResourceManager.GetString("DE47853520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47860125() As String
            Get
                Return ResourceManager.GetString("DE47860125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47861317() As String
            Get
                Return ResourceManager.GetString("DE47861317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47861518() As String
            Get
                Return ResourceManager.GetString("DE47861518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47862261() As String
            Get
                Return ResourceManager.GetString("DE47862261", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47862447() As String
            Get
                Return ResourceManager.GetString("DE47862447", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47863373() As String
            Get
                Return ResourceManager.GetString("DE47863373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE47880031() As String
            Get
                Return ResourceManager.GetString("DE47880031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48000000() As String
            Get
                Return ResourceManager.GetString("DE48000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48020086() As String
            Get
                Return ResourceManager.GetString("DE48020086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48020151() As String
            Get
                Return ResourceManager.GetString("DE48020151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48021900() As String
            Get
                Return ResourceManager.GetString("DE48021900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48040035() As String
            Get
                Return ResourceManager.GetString("DE48040035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48040060() As String
            Get
                Return ResourceManager.GetString("DE48040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48040061() As String
            Get
                Return ResourceManager.GetString("DE48040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48050161() As String
            Get
                Return ResourceManager.GetString("DE48050161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48051580() As String
            Get
                Return ResourceManager.GetString("DE48051580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48060036() As String
            Get
                Return ResourceManager.GetString("DE48060036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48062051() As String
            Get
                Return ResourceManager.GetString("DE48062051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48062466() As String
            Get
                Return ResourceManager.GetString("DE48062466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070020() As String
            Get
                Return ResourceManager.GetString("DE48070020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070024() As String
            Get
                Return ResourceManager.GetString("DE48070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070040() As String
            Get
                Return ResourceManager.GetString("DE48070040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070042() As String
            Get
                Return ResourceManager.GetString("DE48070042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070043() As String
            Get
                Return ResourceManager.GetString("DE48070043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070044() As String
            Get
                Return ResourceManager.GetString("DE48070044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070045() As String
            Get
                Return ResourceManager.GetString("DE48070045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070050() As String
            Get
                Return ResourceManager.GetString("DE48070050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48070052() As String
            Get
                Return ResourceManager.GetString("DE48070052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48080020() As String
            Get
                Return ResourceManager.GetString("DE48080020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48089350() As String
            Get
                Return ResourceManager.GetString("DE48089350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48250110() As String
            Get
                Return ResourceManager.GetString("DE48250110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE48291490() As String
            Get
                Return ResourceManager.GetString("DE48291490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49040043() As String
            Get
                Return ResourceManager.GetString("DE49040043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49050101() As String
            Get
                Return ResourceManager.GetString("DE49050101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49051065() As String
            Get
                Return ResourceManager.GetString("DE49051065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49051285() As String
            Get
                Return ResourceManager.GetString("DE49051285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49051990() As String
            Get
                Return ResourceManager.GetString("DE49051990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49060127() As String
            Get
                Return ResourceManager.GetString("DE49060127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49060392() As String
            Get
                Return ResourceManager.GetString("DE49060392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49061470() As String
            Get
                Return ResourceManager.GetString("DE49061470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49061510() As String
            Get
                Return ResourceManager.GetString("DE49061510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49070024() As String
            Get
                Return ResourceManager.GetString("DE49070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49070028() As String
            Get
                Return ResourceManager.GetString("DE49070028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49080025() As String
            Get
                Return ResourceManager.GetString("DE49080025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49092650() As String
            Get
                Return ResourceManager.GetString("DE49092650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49240096() As String
            Get
                Return ResourceManager.GetString("DE49240096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49262364() As String
            Get
                Return ResourceManager.GetString("DE49262364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49440043() As String
            Get
                Return ResourceManager.GetString("DE49440043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49450120() As String
            Get
                Return ResourceManager.GetString("DE49450120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE49490070() As String
            Get
                Return ResourceManager.GetString("DE49490070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50000000() As String
            Get
                Return ResourceManager.GetString("DE50000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010060() As String
            Get
                Return ResourceManager.GetString("DE50010060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010200() As String
            Get
                Return ResourceManager.GetString("DE50010200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010300() As String
            Get
                Return ResourceManager.GetString("DE50010300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010424() As String
            Get
                Return ResourceManager.GetString("DE50010424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010517() As String
            Get
                Return ResourceManager.GetString("DE50010517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010700() As String
            Get
                Return ResourceManager.GetString("DE50010700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010900() As String
            Get
                Return ResourceManager.GetString("DE50010900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50010910() As String
            Get
                Return ResourceManager.GetString("DE50010910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50012800() As String
            Get
                Return ResourceManager.GetString("DE50012800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50015001() As String
            Get
                Return ResourceManager.GetString("DE50015001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50016600() As String
            Get
                Return ResourceManager.GetString("DE50016600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50020200() As String
            Get
                Return ResourceManager.GetString("DE50020200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50020400() As String
            Get
                Return ResourceManager.GetString("DE50020400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50020500() As String
            Get
                Return ResourceManager.GetString("DE50020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50020700() As String
            Get
                Return ResourceManager.GetString("DE50020700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50020800() As String
            Get
                Return ResourceManager.GetString("DE50020800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50021000() As String
            Get
                Return ResourceManager.GetString("DE50021000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50021100() As String
            Get
                Return ResourceManager.GetString("DE50021100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50021120() As String
            Get
                Return ResourceManager.GetString("DE50021120", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
