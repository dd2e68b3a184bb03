Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property DE55080085() As String
            Get
                Return ResourceManager.GetString("DE55080085", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55080086() As String
            Get
                Return ResourceManager.GetString("DE55080086", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55080088() As String
            Get
                Return ResourceManager.GetString("DE55080088", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55090500() As String
            Get
                Return ResourceManager.GetString("DE55090500", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55091200() As String
            Get
                Return ResourceManager.GetString("DE55091200", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55150098() As String
            Get
                Return ResourceManager.GetString("DE55150098", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55160195() As String
            Get
                Return ResourceManager.GetString("DE55160195", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55190000() As String
            Get
                Return ResourceManager.GetString("DE55190000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55340041() As String
            Get
                Return ResourceManager.GetString("DE55340041", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55350010() As String
            Get
                Return ResourceManager.GetString("DE55350010", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55361202() As String
            Get
                Return ResourceManager.GetString("DE55361202", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55362071() As String
            Get
                Return ResourceManager.GetString("DE55362071", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE55390000() As String
            Get
                Return ResourceManager.GetString("DE55390000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56020086() As String
            Get
                Return ResourceManager.GetString("DE56020086", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56050180() As String
            Get
                Return ResourceManager.GetString("DE56050180", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56051790() As String
            Get
                Return ResourceManager.GetString("DE56051790", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56061151() As String
            Get
                Return ResourceManager.GetString("DE56061151", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56061472() As String
            Get
                Return ResourceManager.GetString("DE56061472", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56062227() As String
            Get
                Return ResourceManager.GetString("DE56062227", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56070024() As String
            Get
                Return ResourceManager.GetString("DE56070024", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56070040() As String
            Get
                Return ResourceManager.GetString("DE56070040", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56090000() As String
            Get
                Return ResourceManager.GetString("DE56090000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56240050() As String
            Get
                Return ResourceManager.GetString("DE56240050", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56250030() As String
            Get
                Return ResourceManager.GetString("DE56250030", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56261735() As String
            Get
                Return ResourceManager.GetString("DE56261735", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56270024() As String
            Get
                Return ResourceManager.GetString("DE56270024", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56270044() As String
            Get
                Return ResourceManager.GetString("DE56270044", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE56290000() As String
            Get
                Return ResourceManager.GetString("DE56290000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57000000() As String
            Get
                Return ResourceManager.GetString("DE57000000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57020086() As String
            Get
                Return ResourceManager.GetString("DE57020086", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57020301() As String
            Get
                Return ResourceManager.GetString("DE57020301", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57020500() As String
            Get
                Return ResourceManager.GetString("DE57020500", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57020600() As String
            Get
                Return ResourceManager.GetString("DE57020600", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57040044() As String
            Get
                Return ResourceManager.GetString("DE57040044", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57050120() As String
            Get
                Return ResourceManager.GetString("DE57050120", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57051001() As String
            Get
                Return ResourceManager.GetString("DE57051001", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57051870() As String
            Get
                Return ResourceManager.GetString("DE57051870", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57060000() As String
            Get
                Return ResourceManager.GetString("DE57060000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57062675() As String
            Get
                Return ResourceManager.GetString("DE57062675", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57064221() As String
            Get
                Return ResourceManager.GetString("DE57064221", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069067() As String
            Get
                Return ResourceManager.GetString("DE57069067", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069081() As String
            Get
                Return ResourceManager.GetString("DE57069081", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069144() As String
            Get
                Return ResourceManager.GetString("DE57069144", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069238() As String
            Get
                Return ResourceManager.GetString("DE57069238", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069257() As String
            Get
                Return ResourceManager.GetString("DE57069257", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069315() As String
            Get
                Return ResourceManager.GetString("DE57069315", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069361() As String
            Get
                Return ResourceManager.GetString("DE57069361", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069727() As String
            Get
                Return ResourceManager.GetString("DE57069727", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57069806() As String
            Get
                Return ResourceManager.GetString("DE57069806", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57070024() As String
            Get
                Return ResourceManager.GetString("DE57070024", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57070045() As String
            Get
                Return ResourceManager.GetString("DE57070045", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57070324() As String
            Get
                Return ResourceManager.GetString("DE57070324", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57070395() As String
            Get
                Return ResourceManager.GetString("DE57070395", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57080070() As String
            Get
                Return ResourceManager.GetString("DE57080070", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57090000() As String
            Get
                Return ResourceManager.GetString("DE57090000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57090010() As String
            Get
                Return ResourceManager.GetString("DE57090010", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57090900() As String
            Get
                Return ResourceManager.GetString("DE57090900", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57091000() As String
            Get
                Return ResourceManager.GetString("DE57091000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57092800() As String
            Get
                Return ResourceManager.GetString("DE57092800", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57263015() As String
            Get
                Return ResourceManager.GetString("DE57263015", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57351030() As String
            Get
                Return ResourceManager.GetString("DE57351030", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57361476() As String
            Get
                Return ResourceManager.GetString("DE57361476", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57363243() As String
            Get
                Return ResourceManager.GetString("DE57363243", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57391200() As String
            Get
                Return ResourceManager.GetString("DE57391200", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57391500() As String
            Get
                Return ResourceManager.GetString("DE57391500", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57391800() As String
            Get
                Return ResourceManager.GetString("DE57391800", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57450120() As String
            Get
                Return ResourceManager.GetString("DE57450120", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57460117() As String
            Get
                Return ResourceManager.GetString("DE57460117", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57461759() As String
            Get
                Return ResourceManager.GetString("DE57461759", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57470024() As String
            Get
                Return ResourceManager.GetString("DE57470024", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57470047() As String
            Get
                Return ResourceManager.GetString("DE57470047", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57650010() As String
            Get
                Return ResourceManager.GetString("DE57650010", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57661253() As String
            Get
                Return ResourceManager.GetString("DE57661253", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57662263() As String
            Get
                Return ResourceManager.GetString("DE57662263", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57751310() As String
            Get
                Return ResourceManager.GetString("DE57751310", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57761591() As String
            Get
                Return ResourceManager.GetString("DE57761591", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57761599() As String
            Get
                Return ResourceManager.GetString("DE57761599", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE57762265() As String
            Get
                Return ResourceManager.GetString("DE57762265", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58520086() As String
            Get
                Return ResourceManager.GetString("DE58520086", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58540035() As String
            Get
                Return ResourceManager.GetString("DE58540035", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58550130() As String
            Get
                Return ResourceManager.GetString("DE58550130", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58560103() As String
            Get
                Return ResourceManager.GetString("DE58560103", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58560294() As String
            Get
                Return ResourceManager.GetString("DE58560294", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58561626() As String
            Get
                Return ResourceManager.GetString("DE58561626", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58561771() As String
            Get
                Return ResourceManager.GetString("DE58561771", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58564788() As String
            Get
                Return ResourceManager.GetString("DE58564788", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58570024() As String
            Get
                Return ResourceManager.GetString("DE58570024", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58570048() As String
            Get
                Return ResourceManager.GetString("DE58570048", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58580074() As String
            Get
                Return ResourceManager.GetString("DE58580074", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58590900() As String
            Get
                Return ResourceManager.GetString("DE58590900", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58650030() As String
            Get
                Return ResourceManager.GetString("DE58650030", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58651240() As String
            Get
                Return ResourceManager.GetString("DE58651240", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58660101() As String
            Get
                Return ResourceManager.GetString("DE58660101", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58661901() As String
            Get
                Return ResourceManager.GetString("DE58661901", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58662653() As String
            Get
                Return ResourceManager.GetString("DE58662653", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58691500() As String
            Get
                Return ResourceManager.GetString("DE58691500", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58751230() As String
            Get
                Return ResourceManager.GetString("DE58751230", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58760954() As String
            Get
                Return ResourceManager.GetString("DE58760954", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58761343() As String
            Get
                Return ResourceManager.GetString("DE58761343", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58771224() As String
            Get
                Return ResourceManager.GetString("DE58771224", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE58771242() As String
            Get
                Return ResourceManager.GetString("DE58771242", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59000000() As String
            Get
                Return ResourceManager.GetString("DE59000000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010011() As String
            Get
                Return ResourceManager.GetString("DE59010011", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010012() As String
            Get
                Return ResourceManager.GetString("DE59010012", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010013() As String
            Get
                Return ResourceManager.GetString("DE59010013", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010014() As String
            Get
                Return ResourceManager.GetString("DE59010014", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010015() As String
            Get
                Return ResourceManager.GetString("DE59010015", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010016() As String
            Get
                Return ResourceManager.GetString("DE59010016", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010017() As String
            Get
                Return ResourceManager.GetString("DE59010017", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010018() As String
            Get
                Return ResourceManager.GetString("DE59010018", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010019() As String
            Get
                Return ResourceManager.GetString("DE59010019", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010021() As String
            Get
                Return ResourceManager.GetString("DE59010021", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010022() As String
            Get
                Return ResourceManager.GetString("DE59010022", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010023() As String
            Get
                Return ResourceManager.GetString("DE59010023", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010024() As String
            Get
                Return ResourceManager.GetString("DE59010024", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010025() As String
            Get
                Return ResourceManager.GetString("DE59010025", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010026() As String
            Get
                Return ResourceManager.GetString("DE59010026", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010027() As String
            Get
                Return ResourceManager.GetString("DE59010027", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010028() As String
            Get
                Return ResourceManager.GetString("DE59010028", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010029() As String
            Get
                Return ResourceManager.GetString("DE59010029", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010031() As String
            Get
                Return ResourceManager.GetString("DE59010031", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010032() As String
            Get
                Return ResourceManager.GetString("DE59010032", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010033() As String
            Get
                Return ResourceManager.GetString("DE59010033", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010034() As String
            Get
                Return ResourceManager.GetString("DE59010034", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010035() As String
            Get
                Return ResourceManager.GetString("DE59010035", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010036() As String
            Get
                Return ResourceManager.GetString("DE59010036", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010037() As String
            Get
                Return ResourceManager.GetString("DE59010037", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010038() As String
            Get
                Return ResourceManager.GetString("DE59010038", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010039() As String
            Get
                Return ResourceManager.GetString("DE59010039", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010040() As String
            Get
                Return ResourceManager.GetString("DE59010040", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010041() As String
            Get
                Return ResourceManager.GetString("DE59010041", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010042() As String
            Get
                Return ResourceManager.GetString("DE59010042", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010044() As String
            Get
                Return ResourceManager.GetString("DE59010044", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010045() As String
            Get
                Return ResourceManager.GetString("DE59010045", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010047() As String
            Get
                Return ResourceManager.GetString("DE59010047", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010048() As String
            Get
                Return ResourceManager.GetString("DE59010048", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010049() As String
            Get
                Return ResourceManager.GetString("DE59010049", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010051() As String
            Get
                Return ResourceManager.GetString("DE59010051", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010052() As String
            Get
                Return ResourceManager.GetString("DE59010052", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010053() As String
            Get
                Return ResourceManager.GetString("DE59010053", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010054() As String
            Get
                Return ResourceManager.GetString("DE59010054", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010055() As String
            Get
                Return ResourceManager.GetString("DE59010055", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010056() As String
            Get
                Return ResourceManager.GetString("DE59010056", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010057() As String
            Get
                Return ResourceManager.GetString("DE59010057", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010058() As String
            Get
                Return ResourceManager.GetString("DE59010058", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010059() As String
            Get
                Return ResourceManager.GetString("DE59010059", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010061() As String
            Get
                Return ResourceManager.GetString("DE59010061", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010062() As String
            Get
                Return ResourceManager.GetString("DE59010062", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010063() As String
            Get
                Return ResourceManager.GetString("DE59010063", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010064() As String
            Get
                Return ResourceManager.GetString("DE59010064", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010065() As String
            Get
                Return ResourceManager.GetString("DE59010065", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010066() As String
            Get
                Return ResourceManager.GetString("DE59010066", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010068() As String
            Get
                Return ResourceManager.GetString("DE59010068", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010069() As String
            Get
                Return ResourceManager.GetString("DE59010069", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010071() As String
            Get
                Return ResourceManager.GetString("DE59010071", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010072() As String
            Get
                Return ResourceManager.GetString("DE59010072", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010073() As String
            Get
                Return ResourceManager.GetString("DE59010073", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010074() As String
            Get
                Return ResourceManager.GetString("DE59010074", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59010400() As String
            Get
                Return ResourceManager.GetString("DE59010400", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59020090() As String
            Get
                Return ResourceManager.GetString("DE59020090", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59020400() As String
            Get
                Return ResourceManager.GetString("DE59020400", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59040000() As String
            Get
                Return ResourceManager.GetString("DE59040000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59050000() As String
            Get
                Return ResourceManager.GetString("DE59050000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59050101() As String
            Get
                Return ResourceManager.GetString("DE59050101", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59051090() As String
            Get
                Return ResourceManager.GetString("DE59051090", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59070000() As String
            Get
                Return ResourceManager.GetString("DE59070000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59070070() As String
            Get
                Return ResourceManager.GetString("DE59070070", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59080090() As String
            Get
                Return ResourceManager.GetString("DE59080090", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59090900() As String
            Get
                Return ResourceManager.GetString("DE59090900", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59092000() As String
            Get
                Return ResourceManager.GetString("DE59092000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59099550() As String
            Get
                Return ResourceManager.GetString("DE59099550", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59190000() As String
            Get
                Return ResourceManager.GetString("DE59190000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59190200() As String
            Get
                Return ResourceManager.GetString("DE59190200", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59251020() As String
            Get
                Return ResourceManager.GetString("DE59251020", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59252046() As String
            Get
                Return ResourceManager.GetString("DE59252046", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59291000() As String
            Get
                Return ResourceManager.GetString("DE59291000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59291200() As String
            Get
                Return ResourceManager.GetString("DE59291200", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59320087() As String
            Get
                Return ResourceManager.GetString("DE59320087", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59350110() As String
            Get
                Return ResourceManager.GetString("DE59350110", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59351040() As String
            Get
                Return ResourceManager.GetString("DE59351040", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59390100() As String
            Get
                Return ResourceManager.GetString("DE59390100", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59391200() As String
            Get
                Return ResourceManager.GetString("DE59391200", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59392000() As String
            Get
                Return ResourceManager.GetString("DE59392000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59392200() As String
            Get
                Return ResourceManager.GetString("DE59392200", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59393000() As String
            Get
                Return ResourceManager.GetString("DE59393000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59450010() As String
            Get
                Return ResourceManager.GetString("DE59450010", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE59491300() As String
            Get
                Return ResourceManager.GetString("DE59491300", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60000000() As String
            Get
                Return ResourceManager.GetString("DE60000000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60010070() As String
            Get
                Return ResourceManager.GetString("DE60010070", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60010424() As String
            Get
                Return ResourceManager.GetString("DE60010424", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60010700() As String
            Get
                Return ResourceManager.GetString("DE60010700", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60020030() As String
            Get
                Return ResourceManager.GetString("DE60020030", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60020100() As String
            Get
                Return ResourceManager.GetString("DE60020100", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60020290() As String
            Get
                Return ResourceManager.GetString("DE60020290", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60030000() As String
            Get
                Return ResourceManager.GetString("DE60030000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60030100() As String
            Get
                Return ResourceManager.GetString("DE60030100", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60030200() As String
            Get
                Return ResourceManager.GetString("DE60030200", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60030600() As String
            Get
                Return ResourceManager.GetString("DE60030600", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60030666() As String
            Get
                Return ResourceManager.GetString("DE60030666", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60030700() As String
            Get
                Return ResourceManager.GetString("DE60030700", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60030900() As String
            Get
                Return ResourceManager.GetString("DE60030900", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60031000() As String
            Get
                Return ResourceManager.GetString("DE60031000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60033000() As String
            Get
                Return ResourceManager.GetString("DE60033000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60035810() As String
            Get
                Return ResourceManager.GetString("DE60035810", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60040060() As String
            Get
                Return ResourceManager.GetString("DE60040060", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60040061() As String
            Get
                Return ResourceManager.GetString("DE60040061", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60040071() As String
            Get
                Return ResourceManager.GetString("DE60040071", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60040075() As String
            Get
                Return ResourceManager.GetString("DE60040075", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60050000() As String
            Get
                Return ResourceManager.GetString("DE60050000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60050009() As String
            Get
                Return ResourceManager.GetString("DE60050009", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60050101() As String
            Get
                Return ResourceManager.GetString("DE60050101", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60060000() As String
            Get
                Return ResourceManager.GetString("DE60060000", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60060202() As String
            Get
                Return ResourceManager.GetString("DE60060202", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60060396() As String
            Get
                Return ResourceManager.GetString("DE60060396", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60062775() As String
            Get
                Return ResourceManager.GetString("DE60062775", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60062909() As String
            Get
                Return ResourceManager.GetString("DE60062909", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069017() As String
            Get
                Return ResourceManager.GetString("DE60069017", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069066() As String
            Get
                Return ResourceManager.GetString("DE60069066", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069075() As String
            Get
                Return ResourceManager.GetString("DE60069075", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069147() As String
            Get
                Return ResourceManager.GetString("DE60069147", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069158() As String
            Get
                Return ResourceManager.GetString("DE60069158", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069206() As String
            Get
                Return ResourceManager.GetString("DE60069206", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069224() As String
            Get
                Return ResourceManager.GetString("DE60069224", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069239() As String
            Get
                Return ResourceManager.GetString("DE60069239", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069242() As String
            Get
                Return ResourceManager.GetString("DE60069242", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069245() As String
            Get
                Return ResourceManager.GetString("DE60069245", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069251() As String
            Get
                Return ResourceManager.GetString("DE60069251", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069302() As String
            Get
                Return ResourceManager.GetString("DE60069302", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069303() As String
            Get
                Return ResourceManager.GetString("DE60069303", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069308() As String
            Get
                Return ResourceManager.GetString("DE60069308", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069315() As String
            Get
                Return ResourceManager.GetString("DE60069315", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069336() As String
            Get
                Return ResourceManager.GetString("DE60069336", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069343() As String
            Get
                Return ResourceManager.GetString("DE60069343", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069346() As String
            Get
                Return ResourceManager.GetString("DE60069346", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069350() As String
            Get
                Return ResourceManager.GetString("DE60069350", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069355() As String
            Get
                Return ResourceManager.GetString("DE60069355", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069378() As String
            Get
                Return ResourceManager.GetString("DE60069378", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069387() As String
            Get
                Return ResourceManager.GetString("DE60069387", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069417() As String
            Get
                Return ResourceManager.GetString("DE60069417", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069419() As String
            Get
                Return ResourceManager.GetString("DE60069419", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069420() As String
            Get
                Return ResourceManager.GetString("DE60069420", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069431() As String
            Get
                Return ResourceManager.GetString("DE60069431", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069442() As String
            Get
                Return ResourceManager.GetString("DE60069442", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069455() As String
            Get
                Return ResourceManager.GetString("DE60069455", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069457() As String
            Get
                Return ResourceManager.GetString("DE60069457", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069461() As String
            Get
                Return ResourceManager.GetString("DE60069461", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069462() As String
            Get
                Return ResourceManager.GetString("DE60069462", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069463() As String
            Get
                Return ResourceManager.GetString("DE60069463", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069476() As String
            Get
                Return ResourceManager.GetString("DE60069476", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069485() As String
            Get
                Return ResourceManager.GetString("DE60069485", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069505() As String
            Get
                Return ResourceManager.GetString("DE60069505", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069517() As String
            Get
                Return ResourceManager.GetString("DE60069517", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069527() As String
            Get
                Return ResourceManager.GetString("DE60069527", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069538() As String
            Get
                Return ResourceManager.GetString("DE60069538", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069544() As String
            Get
                Return ResourceManager.GetString("DE60069544", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069545() As String
            Get
                Return ResourceManager.GetString("DE60069545", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069553() As String
            Get
                Return ResourceManager.GetString("DE60069553", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069564() As String
            Get
                Return ResourceManager.GetString("DE60069564", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069595() As String
            Get
                Return ResourceManager.GetString("DE60069595", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069639() As String
            Get
                Return ResourceManager.GetString("DE60069639", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069648() As String
            Get
                Return ResourceManager.GetString("DE60069648", resourceCulture)
            End Get
        End Property
        Friend ReadOnly Property DE60069669() As String
            Get
                Return ResourceManager.GetString("DE60069669", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
