Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property StringResource28069956() As String
            Get
                Return ResourceManager.GetString("DE28069956", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28069991() As String
            Get
                Return ResourceManager.GetString("DE28069991", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28069994() As String
            Get
                Return ResourceManager.GetString("DE28069994", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28070024() As String
            Get
                Return ResourceManager.GetString("DE28070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28070057() As String
            Get
                Return ResourceManager.GetString("DE28070057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28220026() As String
            Get
                Return ResourceManager.GetString("DE28220026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28222208() As String
            Get
                Return ResourceManager.GetString("DE28222208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28222621() As String
            Get
                Return ResourceManager.GetString("DE28222621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28240023() As String
            Get
                Return ResourceManager.GetString("DE28240023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28250110() As String
            Get
                Return ResourceManager.GetString("DE28250110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28252760() As String
            Get
                Return ResourceManager.GetString("DE28252760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28262254() As String
            Get
                Return ResourceManager.GetString("DE28262254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28262673() As String
            Get
                Return ResourceManager.GetString("DE28262673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28270024() As String
            Get
                Return ResourceManager.GetString("DE28270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28270056() As String
            Get
                Return ResourceManager.GetString("DE28270056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28280012() As String
            Get
                Return ResourceManager.GetString("DE28280012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28290063() As String
            Get
                Return ResourceManager.GetString("DE28290063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28291551() As String
            Get
                Return ResourceManager.GetString("DE28291551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28320014() As String
            Get
                Return ResourceManager.GetString("DE28320014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28321816() As String
            Get
                Return ResourceManager.GetString("DE28321816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28350000() As String
            Get
                Return ResourceManager.GetString("DE28350000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28361592() As String
            Get
                Return ResourceManager.GetString("DE28361592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28420007() As String
            Get
                Return ResourceManager.GetString("DE28420007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28421030() As String
            Get
                Return ResourceManager.GetString("DE28421030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28440037() As String
            Get
                Return ResourceManager.GetString("DE28440037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28450000() As String
            Get
                Return ResourceManager.GetString("DE28450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28470024() As String
            Get
                Return ResourceManager.GetString("DE28470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28470091() As String
            Get
                Return ResourceManager.GetString("DE28470091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28520009() As String
            Get
                Return ResourceManager.GetString("DE28520009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28521518() As String
            Get
                Return ResourceManager.GetString("DE28521518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28540034() As String
            Get
                Return ResourceManager.GetString("DE28540034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28550000() As String
            Get
                Return ResourceManager.GetString("DE28550000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28562297() As String
            Get
                Return ResourceManager.GetString("DE28562297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28562716() As String
            Get
                Return ResourceManager.GetString("DE28562716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28562863() As String
            Get
                Return ResourceManager.GetString("DE28562863", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28563749() As String
            Get
                Return ResourceManager.GetString("DE28563749", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28570024() As String
            Get
                Return ResourceManager.GetString("DE28570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28570092() As String
            Get
                Return ResourceManager.GetString("DE28570092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28590075() As String
            Get
                Return ResourceManager.GetString("DE28590075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28591579() As String
            Get
                Return ResourceManager.GetString("DE28591579", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource28591654() As String
            Get
                Return ResourceManager.GetString("DE28591654", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29000000() As String
            Get
                Return ResourceManager.GetString("DE29000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29020000() As String
            Get
                Return ResourceManager.GetString("DE29020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29020200() As String
            Get
                Return ResourceManager.GetString("DE29020200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29030400() As String
            Get
                Return ResourceManager.GetString("DE29030400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29040060() As String
            Get
                Return ResourceManager.GetString("DE29040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29040061() As String
            Get
                Return ResourceManager.GetString("DE29040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29040090() As String
            Get
                Return ResourceManager.GetString("DE29040090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29050000() As String
            Get
                Return ResourceManager.GetString("DE29050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29050101() As String
            Get
                Return ResourceManager.GetString("DE29050101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070024() As String
            Get
                Return ResourceManager.GetString("DE29070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070050() As String
            Get
                Return ResourceManager.GetString("DE29070050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070051() As String
            Get
                Return ResourceManager.GetString("DE29070051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070052() As String
            Get
                Return ResourceManager.GetString("DE29070052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070058() As String
            Get
                Return ResourceManager.GetString("DE29070058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070059() As String
            Get
                Return ResourceManager.GetString("DE29070059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070324() As String
            Get
                Return ResourceManager.GetString("DE29070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29070367() As String
            Get
                Return ResourceManager.GetString("DE29070367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29080010() As String
            Get
                Return ResourceManager.GetString("DE29080010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29089210() As String
            Get
                Return ResourceManager.GetString("DE29089210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29090900() As String
            Get
                Return ResourceManager.GetString("DE29090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29121731() As String
            Get
                Return ResourceManager.GetString("DE29121731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29151700() As String
            Get
                Return ResourceManager.GetString("DE29151700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29152300() As String
            Get
                Return ResourceManager.GetString("DE29152300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29152550() As String
            Get
                Return ResourceManager.GetString("DE29152550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29152670() As String
            Get
                Return ResourceManager.GetString("DE29152670", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29162394() As String
            Get
                Return ResourceManager.GetString("DE29162394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29162453() As String
            Get
                Return ResourceManager.GetString("DE29162453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29162697() As String
            Get
                Return ResourceManager.GetString("DE29162697", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29165545() As String
            Get
                Return ResourceManager.GetString("DE29165545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29165681() As String
            Get
                Return ResourceManager.GetString("DE29165681", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29166568() As String
            Get
                Return ResourceManager.GetString("DE29166568", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29167624() As String
            Get
                Return ResourceManager.GetString("DE29167624", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29172624() As String
            Get
                Return ResourceManager.GetString("DE29172624", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29172655() As String
            Get
                Return ResourceManager.GetString("DE29172655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29190024() As String
            Get
                Return ResourceManager.GetString("DE29190024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29190330() As String
            Get
                Return ResourceManager.GetString("DE29190330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29190399() As String
            Get
                Return ResourceManager.GetString("DE29190399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29240024() As String
            Get
                Return ResourceManager.GetString("DE29240024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29250000() As String
            Get
                Return ResourceManager.GetString("DE29250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29250150() As String
            Get
                Return ResourceManager.GetString("DE29250150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29262722() As String
            Get
                Return ResourceManager.GetString("DE29262722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29265747() As String
            Get
                Return ResourceManager.GetString("DE29265747", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29280011() As String
            Get
                Return ResourceManager.GetString("DE29280011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource29290034() As String
            Get
                Return ResourceManager.GetString("DE29290034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30000000() As String
            Get
                Return ResourceManager.GetString("DE30000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30010400() As String
            Get
                Return ResourceManager.GetString("DE30010400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30010444() As String
            Get
                Return ResourceManager.GetString("DE30010444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30010700() As String
            Get
                Return ResourceManager.GetString("DE30010700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30018800() As String
            Get
                Return ResourceManager.GetString("DE30018800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30020500() As String
            Get
                Return ResourceManager.GetString("DE30020500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30020700() As String
            Get
                Return ResourceManager.GetString("DE30020700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30020900() As String
            Get
                Return ResourceManager.GetString("DE30020900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30022000() As String
            Get
                Return ResourceManager.GetString("DE30022000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30030100() As String
            Get
                Return ResourceManager.GetString("DE30030100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30030500() As String
            Get
                Return ResourceManager.GetString("DE30030500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30030600() As String
            Get
                Return ResourceManager.GetString("DE30030600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30030880() As String
            Get
                Return ResourceManager.GetString("DE30030880", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30030889() As String
            Get
                Return ResourceManager.GetString("DE30030889", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30030900() As String
            Get
                Return ResourceManager.GetString("DE30030900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040000() As String
            Get
                Return ResourceManager.GetString("DE30040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040005() As String
            Get
                Return ResourceManager.GetString("DE30040005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040048() As String
            Get
                Return ResourceManager.GetString("DE30040048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040060() As String
            Get
                Return ResourceManager.GetString("DE30040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040061() As String
            Get
                Return ResourceManager.GetString("DE30040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040062() As String
            Get
                Return ResourceManager.GetString("DE30040062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040063() As String
            Get
                Return ResourceManager.GetString("DE30040063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30040099() As String
            Get
                Return ResourceManager.GetString("DE30040099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30050000() As String
            Get
                Return ResourceManager.GetString("DE30050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30050110() As String
            Get
                Return ResourceManager.GetString("DE30050110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30060010() As String
            Get
                Return ResourceManager.GetString("DE30060010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30060601() As String
            Get
                Return ResourceManager.GetString("DE30060601", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30060992() As String
            Get
                Return ResourceManager.GetString("DE30060992", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30070010() As String
            Get
                Return ResourceManager.GetString("DE30070010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30070024() As String
            Get
                Return ResourceManager.GetString("DE30070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30070207() As String
            Get
                Return ResourceManager.GetString("DE30070207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30070224() As String
            Get
                Return ResourceManager.GetString("DE30070224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080000() As String
            Get
                Return ResourceManager.GetString("DE30080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080005() As String
            Get
                Return ResourceManager.GetString("DE30080005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080022() As String
            Get
                Return ResourceManager.GetString("DE30080022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080038() As String
            Get
                Return ResourceManager.GetString("DE30080038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080041() As String
            Get
                Return ResourceManager.GetString("DE30080041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080053() As String
            Get
                Return ResourceManager.GetString("DE30080053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080055() As String
            Get
                Return ResourceManager.GetString("DE30080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080057() As String
            Get
                Return ResourceManager.GetString("DE30080057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080061() As String
            Get
                Return ResourceManager.GetString("DE30080061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080074() As String
            Get
                Return ResourceManager.GetString("DE30080074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080080() As String
            Get
                Return ResourceManager.GetString("DE30080080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080081() As String
            Get
                Return ResourceManager.GetString("DE30080081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080082() As String
            Get
                Return ResourceManager.GetString("DE30080082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080083() As String
            Get
                Return ResourceManager.GetString("DE30080083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080084() As String
            Get
                Return ResourceManager.GetString("DE30080084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080085() As String
            Get
                Return ResourceManager.GetString("DE30080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080086() As String
            Get
                Return ResourceManager.GetString("DE30080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080087() As String
            Get
                Return ResourceManager.GetString("DE30080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080088() As String
            Get
                Return ResourceManager.GetString("DE30080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080089() As String
            Get
                Return ResourceManager.GetString("DE30080089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30080095() As String
            Get
                Return ResourceManager.GetString("DE30080095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30089300() As String
            Get
                Return ResourceManager.GetString("DE30089300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30089302() As String
            Get
                Return ResourceManager.GetString("DE30089302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30110300() As String
            Get
                Return ResourceManager.GetString("DE30110300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30130100() As String
            Get
                Return ResourceManager.GetString("DE30130100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30130200() As String
            Get
                Return ResourceManager.GetString("DE30130200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30130600() As String
            Get
                Return ResourceManager.GetString("DE30130600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30150001() As String
            Get
                Return ResourceManager.GetString("DE30150001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30150200() As String
            Get
                Return ResourceManager.GetString("DE30150200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30160213() As String
            Get
                Return ResourceManager.GetString("DE30160213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30160266() As String
            Get
                Return ResourceManager.GetString("DE30160266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30220190() As String
            Get
                Return ResourceManager.GetString("DE30220190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30330800() As String
            Get
                Return ResourceManager.GetString("DE30330800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30351220() As String
            Get
                Return ResourceManager.GetString("DE30351220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30520000() As String
            Get
                Return ResourceManager.GetString("DE30520000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30520037() As String
            Get
                Return ResourceManager.GetString("DE30520037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30524400() As String
            Get
                Return ResourceManager.GetString("DE30524400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30530000() As String
            Get
                Return ResourceManager.GetString("DE30530000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30530500() As String
            Get
                Return ResourceManager.GetString("DE30530500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30550000() As String
            Get
                Return ResourceManager.GetString("DE30550000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30551240() As String
            Get
                Return ResourceManager.GetString("DE30551240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30560090() As String
            Get
                Return ResourceManager.GetString("DE30560090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30560548() As String
            Get
                Return ResourceManager.GetString("DE30560548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource30560591() As String
            Get
                Return ResourceManager.GetString("DE30560591", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31010833() As String
            Get
                Return ResourceManager.GetString("DE31010833", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31040015() As String
            Get
                Return ResourceManager.GetString("DE31040015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31040060() As String
            Get
                Return ResourceManager.GetString("DE31040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31040061() As String
            Get
                Return ResourceManager.GetString("DE31040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31050000() As String
            Get
                Return ResourceManager.GetString("DE31050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31060181() As String
            Get
                Return ResourceManager.GetString("DE31060181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31060517() As String
            Get
                Return ResourceManager.GetString("DE31060517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31062154() As String
            Get
                Return ResourceManager.GetString("DE31062154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31062553() As String
            Get
                Return ResourceManager.GetString("DE31062553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31070001() As String
            Get
                Return ResourceManager.GetString("DE31070001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31070024() As String
            Get
                Return ResourceManager.GetString("DE31070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31070206() As String
            Get
                Return ResourceManager.GetString("DE31070206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31070224() As String
            Get
                Return ResourceManager.GetString("DE31070224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31080015() As String
            Get
                Return ResourceManager.GetString("DE31080015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31080061() As String
            Get
                Return ResourceManager.GetString("DE31080061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31251220() As String
            Get
                Return ResourceManager.GetString("DE31251220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31261282() As String
            Get
                Return ResourceManager.GetString("DE31261282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31263359() As String
            Get
                Return ResourceManager.GetString("DE31263359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31460290() As String
            Get
                Return ResourceManager.GetString("DE31460290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31470004() As String
            Get
                Return ResourceManager.GetString("DE31470004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource31470024() As String
            Get
                Return ResourceManager.GetString("DE31470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32040024() As String
            Get
                Return ResourceManager.GetString("DE32040024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32050000() As String
            Get
                Return ResourceManager.GetString("DE32050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32051996() As String
            Get
                Return ResourceManager.GetString("DE32051996", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32060362() As String
            Get
                Return ResourceManager.GetString("DE32060362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32061384() As String
            Get
                Return ResourceManager.GetString("DE32061384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32061414() As String
            Get
                Return ResourceManager.GetString("DE32061414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32070024() As String
            Get
                Return ResourceManager.GetString("DE32070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32070080() As String
            Get
                Return ResourceManager.GetString("DE32070080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32080010() As String
            Get
                Return ResourceManager.GetString("DE32080010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32250050() As String
            Get
                Return ResourceManager.GetString("DE32250050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32440023() As String
            Get
                Return ResourceManager.GetString("DE32440023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32450000() As String
            Get
                Return ResourceManager.GetString("DE32450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32460422() As String
            Get
                Return ResourceManager.GetString("DE32460422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32470024() As String
            Get
                Return ResourceManager.GetString("DE32470024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource32470077() As String
            Get
                Return ResourceManager.GetString("DE32470077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33020000() As String
            Get
                Return ResourceManager.GetString("DE33020000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33020190() As String
            Get
                Return ResourceManager.GetString("DE33020190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33030000() As String
            Get
                Return ResourceManager.GetString("DE33030000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33040001() As String
            Get
                Return ResourceManager.GetString("DE33040001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33040310() As String
            Get
                Return ResourceManager.GetString("DE33040310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33050000() As String
            Get
                Return ResourceManager.GetString("DE33050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33060098() As String
            Get
                Return ResourceManager.GetString("DE33060098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33060592() As String
            Get
                Return ResourceManager.GetString("DE33060592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33070024() As String
            Get
                Return ResourceManager.GetString("DE33070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33070090() As String
            Get
                Return ResourceManager.GetString("DE33070090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33080001() As String
            Get
                Return ResourceManager.GetString("DE33080001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33080030() As String
            Get
                Return ResourceManager.GetString("DE33080030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33080085() As String
            Get
                Return ResourceManager.GetString("DE33080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33080086() As String
            Get
                Return ResourceManager.GetString("DE33080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33080087() As String
            Get
                Return ResourceManager.GetString("DE33080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33080088() As String
            Get
                Return ResourceManager.GetString("DE33080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33440035() As String
            Get
                Return ResourceManager.GetString("DE33440035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33450000() As String
            Get
                Return ResourceManager.GetString("DE33450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource33451220() As String
            Get
                Return ResourceManager.GetString("DE33451220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34040049() As String
            Get
                Return ResourceManager.GetString("DE34040049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34050000() As String
            Get
                Return ResourceManager.GetString("DE34050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34051350() As String
            Get
                Return ResourceManager.GetString("DE34051350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34051570() As String
            Get
                Return ResourceManager.GetString("DE34051570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34060094() As String
            Get
                Return ResourceManager.GetString("DE34060094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34070024() As String
            Get
                Return ResourceManager.GetString("DE34070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34070093() As String
            Get
                Return ResourceManager.GetString("DE34070093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34080031() As String
            Get
                Return ResourceManager.GetString("DE34080031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34240050() As String
            Get
                Return ResourceManager.GetString("DE34240050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34250000() As String
            Get
                Return ResourceManager.GetString("DE34250000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34270024() As String
            Get
                Return ResourceManager.GetString("DE34270024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34270094() As String
            Get
                Return ResourceManager.GetString("DE34270094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource34280032() As String
            Get
                Return ResourceManager.GetString("DE34280032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35040038() As String
            Get
                Return ResourceManager.GetString("DE35040038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35040085() As String
            Get
                Return ResourceManager.GetString("DE35040085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35050000() As String
            Get
                Return ResourceManager.GetString("DE35050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35060190() As String
            Get
                Return ResourceManager.GetString("DE35060190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35060199() As String
            Get
                Return ResourceManager.GetString("DE35060199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35060386() As String
            Get
                Return ResourceManager.GetString("DE35060386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35070024() As String
            Get
                Return ResourceManager.GetString("DE35070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35070030() As String
            Get
                Return ResourceManager.GetString("DE35070030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35080070() As String
            Get
                Return ResourceManager.GetString("DE35080070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35080085() As String
            Get
                Return ResourceManager.GetString("DE35080085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35080086() As String
            Get
                Return ResourceManager.GetString("DE35080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35080087() As String
            Get
                Return ResourceManager.GetString("DE35080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35080088() As String
            Get
                Return ResourceManager.GetString("DE35080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35080089() As String
            Get
                Return ResourceManager.GetString("DE35080089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35090300() As String
            Get
                Return ResourceManager.GetString("DE35090300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35251000() As String
            Get
                Return ResourceManager.GetString("DE35251000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35261248() As String
            Get
                Return ResourceManager.GetString("DE35261248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35450000() As String
            Get
                Return ResourceManager.GetString("DE35450000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35451460() As String
            Get
                Return ResourceManager.GetString("DE35451460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35451775() As String
            Get
                Return ResourceManager.GetString("DE35451775", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35461106() As String
            Get
                Return ResourceManager.GetString("DE35461106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35640064() As String
            Get
                Return ResourceManager.GetString("DE35640064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35650000() As String
            Get
                Return ResourceManager.GetString("DE35650000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35660501() As String
            Get
                Return ResourceManager.GetString("DE35660501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35660599() As String
            Get
                Return ResourceManager.GetString("DE35660599", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35850000() As String
            Get
                Return ResourceManager.GetString("DE35850000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource35860245() As String
            Get
                Return ResourceManager.GetString("DE35860245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource36000000() As String
            Get
                Return ResourceManager.GetString("DE36000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource36010043() As String
            Get
                Return ResourceManager.GetString("DE36010043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource36010424() As String
            Get
                Return ResourceManager.GetString("DE36010424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource36020030() As String
            Get
                Return ResourceManager.GetString("DE36020030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource36020186() As String
            Get
                Return ResourceManager.GetString("DE36020186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringResource36033300() As String
            Get
                Return ResourceManager.GetString("DE36033300", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
