Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DE28069956() As String
            Get
                Return ResourceManager.GetString("DE28069956", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069991() As String
            Get
                Return ResourceManager.GetString("DE28069991", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28069994() As String
            Get
                Return ResourceManager.GetString("DE28069994", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28070024() As String
            Get
                Return ResourceManager.GetString("DE28070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28070057() As String
            Get
                Return ResourceManager.GetString("DE28070057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28220026() As String
            Get
                Return ResourceManager.GetString("DE28220026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28222208() As String
            Get
                Return ResourceManager.GetString("DE28222208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28222621() As String
            Get
                Return ResourceManager.GetString("DE28222621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28240023() As String
            Get
                Return ResourceManager.GetString("DE28240023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28250110() As String
            Get
                Return ResourceManager.GetString("DE28250110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28252760() As String
            Get
                Return ResourceManager.GetString("DE28252760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28262254() As String
            Get
                Return ResourceManager.GetString("DE28262254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28262673() As String
            Get
                Return ResourceManager.GetString("DE28262673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28270024() As String
            Get
                Return ResourceManager.GetString("DE28270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28270056() As String
            Get
                Return ResourceManager.GetString("DE28270056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28280012() As String
            Get
                Return ResourceManager.GetString("DE28280012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28290063() As String
            Get
                Return ResourceManager.GetString("DE28290063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28291551() As String
            Get
                Return ResourceManager.GetString("DE28291551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28320014() As String
            Get
                Return ResourceManager.GetString("DE28320014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28321816() As String
            Get
                Return ResourceManager.GetString("DE28321816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28350000() As String
            Get
                Return ResourceManager.GetString("DE28350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28361592() As String
            Get
                Return ResourceManager.GetString("DE28361592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28420007() As String
            Get
                Return ResourceManager.GetString("DE28420007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28421030() As String
            Get
                Return ResourceManager.GetString("DE28421030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28440037() As String
            Get
                Return ResourceManager.GetString("DE28440037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28450000() As String
            Get
                Return ResourceManager.GetString("DE28450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28470024() As String
            Get
                Return ResourceManager.GetString("DE28470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28470091() As String
            Get
                Return ResourceManager.GetString("DE28470091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28520009() As String
            Get
                Return ResourceManager.GetString("DE28520009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28521518() As String
            Get
                Return ResourceManager.GetString("DE28521518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28540034() As String
            Get
                Return ResourceManager.GetString("DE28540034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28550000() As String
            Get
                Return ResourceManager.GetString("DE28550000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28562297() As String
            Get
                Return ResourceManager.GetString("DE28562297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28562716() As String
            Get
                Return ResourceManager.GetString("DE28562716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28562863() As String
            Get
                Return ResourceManager.GetString("DE28562863", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28563749() As String
            Get
                Return ResourceManager.GetString("DE28563749", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28570024() As String
            Get
                Return ResourceManager.GetString("DE28570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28570092() As String
            Get
                Return ResourceManager.GetString("DE28570092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28590075() As String
            Get
                Return ResourceManager.GetString("DE28590075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28591579() As String
            Get
                Return ResourceManager.GetString("DE28591579", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE28591654() As String
            Get
                Return ResourceManager.GetString("DE28591654", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29000000() As String
            Get
                Return ResourceManager.GetString("DE29000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29020000() As String
            Get
                Return ResourceManager.GetString("DE29020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29020200() As String
            Get
                Return ResourceManager.GetString("DE29020200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29030400() As String
            Get
                Return ResourceManager.GetString("DE29030400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29040060() As String
            Get
                Return ResourceManager.GetString("DE29040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29040061() As String
            Get
                Return ResourceManager.GetString("DE29040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29040090() As String
            Get
                Return ResourceManager.GetString("DE29040090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29050000() As String
            Get
                Return ResourceManager.GetString("DE29050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29050101() As String
            Get
                Return ResourceManager.GetString("DE29050101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070024() As String
            Get
                Return ResourceManager.GetString("DE29070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070050() As String
            Get
                Return ResourceManager.GetString("DE29070050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070051() As String
            Get
                Return ResourceManager.GetString("DE29070051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070052() As String
            Get
                Return ResourceManager.GetString("DE29070052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070058() As String
            Get
                Return ResourceManager.GetString("DE29070058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070059() As String
            Get
                Return ResourceManager.GetString("DE29070059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070324() As String
            Get
                Return ResourceManager.GetString("DE29070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29070367() As String
            Get
                Return ResourceManager.GetString("DE29070367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29080010() As String
            Get
                Return ResourceManager.GetString("DE29080010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29089210() As String
            Get
                Return ResourceManager.GetString("DE29089210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29090900() As String
            Get
                Return ResourceManager.GetString("DE29090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29121731() As String
            Get
                Return ResourceManager.GetString("DE29121731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29151700() As String
            Get
                Return ResourceManager.GetString("DE29151700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29152300() As String
            Get
                Return ResourceManager.GetString("DE29152300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29152550() As String
            Get
                Return ResourceManager.GetString("DE29152550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29152670() As String
            Get
                Return ResourceManager.GetString("DE29152670", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29162394() As String
            Get
                Return ResourceManager.GetString("DE29162394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29162453() As String
            Get
                Return ResourceManager.GetString("DE29162453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29162697() As String
            Get
                Return ResourceManager.GetString("DE29162697", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29165545() As String
            Get
                Return ResourceManager.GetString("DE29165545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29165681() As String
            Get
                Return ResourceManager.GetString("DE29165681", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29166568() As String
            Get
                Return ResourceManager.GetString("DE29166568", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29167624() As String
            Get
                Return ResourceManager.GetString("DE29167624", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29172624() As String
            Get
                Return ResourceManager.GetString("DE29172624", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29172655() As String
            Get
                Return ResourceManager.GetString("DE29172655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29190024() As String
            Get
                Return ResourceManager.GetString("DE29190024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29190330() As String
            Get
                Return ResourceManager.GetString("DE29190330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29190399() As String
            Get
                Return ResourceManager.GetString("DE29190399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29240024() As String
            Get
                Return ResourceManager.GetString("DE29240024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29250000() As String
            Get
                Return ResourceManager.GetString("DE29250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29250150() As String
            Get
                Return ResourceManager.GetString("DE29250150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29262722() As String
            Get
                Return ResourceManager.GetString("DE29262722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29265747() As String
            Get
                Return ResourceManager.GetString("DE29265747", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29280011() As String
            Get
                Return ResourceManager.GetString("DE29280011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE29290034() As String
            Get
                Return ResourceManager.GetString("DE29290034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30000000() As String
            Get
                Return ResourceManager.GetString("DE30000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30010400() As String
            Get
                Return ResourceManager.GetString("DE30010400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30010444() As String
            Get
                Return ResourceManager.GetString("DE30010444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30010700() As String
            Get
                Return ResourceManager.GetString("DE30010700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30018800() As String
            Get
                Return ResourceManager.GetString("DE30018800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30020500() As String
            Get
                Return ResourceManager.GetString("DE30020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30020700() As String
            Get
                Return ResourceManager.GetString("DE30020700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30020900() As String
            Get
                Return ResourceManager.GetString("DE30020900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30022000() As String
            Get
                Return ResourceManager.GetString("DE30022000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30030100() As String
            Get
                Return ResourceManager.GetString("DE30030100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30030500() As String
            Get
                Return ResourceManager.GetString("DE30030500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30030600() As String
            Get
                Return ResourceManager.GetString("DE30030600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30030880() As String
            Get
                Return ResourceManager.GetString("DE30030880", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30030889() As String
            Get
                Return ResourceManager.GetString("DE30030889", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30030900() As String
            Get
                Return ResourceManager.GetString("DE30030900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040000() As String
            Get
                Return ResourceManager.GetString("DE30040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040005() As String
            Get
                Return ResourceManager.GetString("DE30040005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040048() As String
            Get
                Return ResourceManager.GetString("DE30040048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040060() As String
            Get
                Return ResourceManager.GetString("DE30040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040061() As String
            Get
                Return ResourceManager.GetString("DE30040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040062() As String
            Get
                Return ResourceManager.GetString("DE30040062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040063() As String
            Get
                Return ResourceManager.GetString("DE30040063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30040099() As String
            Get
                Return ResourceManager.GetString("DE30040099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30050000() As String
            Get
                Return ResourceManager.GetString("DE30050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30050110() As String
            Get
                Return ResourceManager.GetString("DE30050110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30060010() As String
            Get
                Return ResourceManager.GetString("DE30060010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30060601() As String
            Get
                Return ResourceManager.GetString("DE30060601", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30060992() As String
            Get
                Return ResourceManager.GetString("DE30060992", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30070010() As String
            Get
                Return ResourceManager.GetString("DE30070010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30070024() As String
            Get
                Return ResourceManager.GetString("DE30070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30070207() As String
            Get
                Return ResourceManager.GetString("DE30070207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30070224() As String
            Get
                Return ResourceManager.GetString("DE30070224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080000() As String
            Get
                Return ResourceManager.GetString("DE30080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080005() As String
            Get
                Return ResourceManager.GetString("DE30080005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080022() As String
            Get
                Return ResourceManager.GetString("DE30080022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080038() As String
            Get
                Return ResourceManager.GetString("DE30080038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080041() As String
            Get
                Return ResourceManager.GetString("DE30080041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080053() As String
            Get
                Return ResourceManager.GetString("DE30080053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080055() As String
            Get
                Return ResourceManager.GetString("DE30080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080057() As String
            Get
                Return ResourceManager.GetString("DE30080057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080061() As String
            Get
                Return ResourceManager.GetString("DE30080061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080074() As String
            Get
                Return ResourceManager.GetString("DE30080074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080080() As String
            Get
                Return ResourceManager.GetString("DE30080080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080081() As String
            Get
                Return ResourceManager.GetString("DE30080081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080082() As String
            Get
                Return ResourceManager.GetString("DE30080082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080083() As String
            Get
                Return ResourceManager.GetString("DE30080083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080084() As String
            Get
                Return ResourceManager.GetString("DE30080084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080085() As String
            Get
                Return ResourceManager.GetString("DE30080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080086() As String
            Get
                Return ResourceManager.GetString("DE30080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080087() As String
            Get
                Return ResourceManager.GetString("DE30080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080088() As String
            Get
                Return ResourceManager.GetString("DE30080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080089() As String
            Get
                Return ResourceManager.GetString("DE30080089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30080095() As String
            Get
                Return ResourceManager.GetString("DE30080095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30089300() As String
            Get
                Return ResourceManager.GetString("DE30089300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30089302() As String
            Get
                Return ResourceManager.GetString("DE30089302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30110300() As String
            Get
                Return ResourceManager.GetString("DE30110300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30130100() As String
            Get
                Return ResourceManager.GetString("DE30130100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30130200() As String
            Get
                Return ResourceManager.GetString("DE30130200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30130600() As String
            Get
                Return ResourceManager.GetString("DE30130600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30150001() As String
            Get
                Return ResourceManager.GetString("DE30150001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30150200() As String
            Get
                Return ResourceManager.GetString("DE30150200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30160213() As String
            Get
                Return ResourceManager.GetString("DE30160213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30160266() As String
            Get
                Return ResourceManager.GetString("DE30160266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30220190() As String
            Get
                Return ResourceManager.GetString("DE30220190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30330800() As String
            Get
                Return ResourceManager.GetString("DE30330800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30351220() As String
            Get
                Return ResourceManager.GetString("DE30351220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30520000() As String
            Get
                Return ResourceManager.GetString("DE30520000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30520037() As String
            Get
                Return ResourceManager.GetString("DE30520037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30524400() As String
            Get
                Return ResourceManager.GetString("DE30524400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30530000() As String
            Get
                Return ResourceManager.GetString("DE30530000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30530500() As String
            Get
                Return ResourceManager.GetString("DE30530500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30550000() As String
            Get
                Return ResourceManager.GetString("DE30550000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30551240() As String
            Get
                Return ResourceManager.GetString("DE30551240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30560090() As String
            Get
                Return ResourceManager.GetString("DE30560090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30560548() As String
            Get
                Return ResourceManager.GetString("DE30560548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE30560591() As String
            Get
                Return ResourceManager.GetString("DE30560591", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31010833() As String
            Get
                Return ResourceManager.GetString("DE31010833", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31040015() As String
            Get
                Return ResourceManager.GetString("DE31040015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31040060() As String
            Get
                Return ResourceManager.GetString("DE31040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31040061() As String
            Get
                Return ResourceManager.GetString("DE31040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31050000() As String
            Get
                Return ResourceManager.GetString("DE31050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31060181() As String
            Get
                Return ResourceManager.GetString("DE31060181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31060517() As String
            Get
                Return ResourceManager.GetString("DE31060517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31062154() As String
            Get
                Return ResourceManager.GetString("DE31062154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31062553() As String
            Get
                Return ResourceManager.GetString("DE31062553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31070001() As String
            Get
                Return ResourceManager.GetString("DE31070001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31070024() As String
            Get
                Return ResourceManager.GetString("DE31070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31070206() As String
            Get
                Return ResourceManager.GetString("DE31070206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31070224() As String
            Get
                Return ResourceManager.GetString("DE31070224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31080015() As String
            Get
                Return ResourceManager.GetString("DE31080015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31080061() As String
            Get
                Return ResourceManager.GetString("DE31080061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31251220() As String
            Get
                Return ResourceManager.GetString("DE31251220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31261282() As String
            Get
                Return ResourceManager.GetString("DE31261282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31263359() As String
            Get
                Return ResourceManager.GetString("DE31263359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31460290() As String
            Get
                Return ResourceManager.GetString("DE31460290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31470004() As String
            Get
                Return ResourceManager.GetString("DE31470004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE31470024() As String
            Get
                Return ResourceManager.GetString("DE31470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32040024() As String
            Get
                Return ResourceManager.GetString("DE32040024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32050000() As String
            Get
                Return ResourceManager.GetString("DE32050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32051996() As String
            Get
                Return ResourceManager.GetString("DE32051996", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32060362() As String
            Get
                Return ResourceManager.GetString("DE32060362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32061384() As String
            Get
                Return ResourceManager.GetString("DE32061384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32061414() As String
            Get
                Return ResourceManager.GetString("DE32061414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32070024() As String
            Get
                Return ResourceManager.GetString("DE32070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32070080() As String
            Get
                Return ResourceManager.GetString("DE32070080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32080010() As String
            Get
                Return ResourceManager.GetString("DE32080010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32250050() As String
            Get
                Return ResourceManager.GetString("DE32250050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32440023() As String
            Get
                Return ResourceManager.GetString("DE32440023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32450000() As String
            Get
                Return ResourceManager.GetString("DE32450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32460422() As String
            Get
                Return ResourceManager.GetString("DE32460422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32470024() As String
            Get
                Return ResourceManager.GetString("DE32470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE32470077() As String
            Get
                Return ResourceManager.GetString("DE32470077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33020000() As String
            Get
                Return ResourceManager.GetString("DE33020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33020190() As String
            Get
                Return ResourceManager.GetString("DE33020190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33030000() As String
            Get
                Return ResourceManager.GetString("DE33030000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33040001() As String
            Get
                Return ResourceManager.GetString("DE33040001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33040310() As String
            Get
                Return ResourceManager.GetString("DE33040310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33050000() As String
            Get
                Return ResourceManager.GetString("DE33050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33060098() As String
            Get
                Return ResourceManager.GetString("DE33060098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33060592() As String
            Get
                Return ResourceManager.GetString("DE33060592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33070024() As String
            Get
                Return ResourceManager.GetString("DE33070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33070090() As String
            Get
                Return ResourceManager.GetString("DE33070090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33080001() As String
            Get
                Return ResourceManager.GetString("DE33080001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33080030() As String
            Get
                Return ResourceManager.GetString("DE33080030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33080085() As String
            Get
                Return ResourceManager.GetString("DE33080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33080086() As String
            Get
                Return ResourceManager.GetString("DE33080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33080087() As String
            Get
                Return ResourceManager.GetString("DE33080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33080088() As String
            Get
                Return ResourceManager.GetString("DE33080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33440035() As String
            Get
                Return ResourceManager.GetString("DE33440035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33450000() As String
            Get
                Return ResourceManager.GetString("DE33450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE33451220() As String
            Get
                Return ResourceManager.GetString("DE33451220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34040049() As String
            Get
                Return ResourceManager.GetString("DE34040049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34050000() As String
            Get
                Return ResourceManager.GetString("DE34050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34051350() As String
            Get
                Return ResourceManager.GetString("DE34051350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34051570() As String
            Get
                Return ResourceManager.GetString("DE34051570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34060094() As String
            Get
                Return ResourceManager.GetString("DE34060094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34070024() As String
            Get
                Return ResourceManager.GetString("DE34070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34070093() As String
            Get
                Return ResourceManager.GetString("DE34070093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34080031() As String
            Get
                Return ResourceManager.GetString("DE34080031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34240050() As String
            Get
                Return ResourceManager.GetString("DE34240050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34250000() As String
            Get
                Return ResourceManager.GetString("DE34250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34270024() As String
            Get
                Return ResourceManager.GetString("DE34270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34270094() As String
            Get
                Return ResourceManager.GetString("DE34270094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE34280032() As String
            Get
                Return ResourceManager.GetString("DE34280032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35040038() As String
            Get
                Return ResourceManager.GetString("DE35040038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35040085() As String
            Get
                Return ResourceManager.GetString("DE35040085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35050000() As String
            Get
                Return ResourceManager.GetString("DE35050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35060190() As String
            Get
                Return ResourceManager.GetString("DE35060190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35060199() As String
            Get
                Return ResourceManager.GetString("DE35060199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35060386() As String
            Get
                Return ResourceManager.GetString("DE35060386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35070024() As String
            Get
                Return ResourceManager.GetString("DE35070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35070030() As String
            Get
                Return ResourceManager.GetString("DE35070030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35080070() As String
            Get
                Return ResourceManager.GetString("DE35080070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35080085() As String
            Get
                Return ResourceManager.GetString("DE35080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35080086() As String
            Get
                Return ResourceManager.GetString("DE35080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35080087() As String
            Get
                Return ResourceManager.GetString("DE35080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35080088() As String
            Get
                Return ResourceManager.GetString("DE35080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35080089() As String
            Get
                Return ResourceManager.GetString("DE35080089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35090300() As String
            Get
                Return ResourceManager.GetString("DE35090300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35251000() As String
            Get
                Return ResourceManager.GetString("DE35251000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35261248() As String
            Get
                Return ResourceManager.GetString("DE35261248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35450000() As String
            Get
                Return ResourceManager.GetString("DE35450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35451460() As String
            Get
                Return ResourceManager.GetString("DE35451460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35451775() As String
            Get
                Return ResourceManager.GetString("DE35451775", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35461106() As String
            Get
                Return ResourceManager.GetString("DE35461106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35640064() As String
            Get
                Return ResourceManager.GetString("DE35640064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35650000() As String
            Get
                Return ResourceManager.GetString("DE35650000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35660501() As String
            Get
                Return ResourceManager.GetString("DE35660501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35660599() As String
            Get
                Return ResourceManager.GetString("DE35660599", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35850000() As String
            Get
                Return ResourceManager.GetString("DE35850000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE35860245() As String
            Get
                Return ResourceManager.GetString("DE35860245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE36000000() As String
            Get
                Return ResourceManager.GetString("DE36000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE36010043() As String
            Get
                Return ResourceManager.GetString("DE36010043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE36010424() As String
            Get
                Return ResourceManager.GetString("DE36010424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE36020030() As String
            Get
                Return ResourceManager.GetString("DE36020030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE36020186() As String
            Get
                Return ResourceManager.GetString("DE36020186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE36033300() As String
            Get
                Return ResourceManager.GetString("DE36033300", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
