Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property DE50022200() As String
            Get
                Return ResourceManager.GetString("DE50022200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50024024() As String
            Get
                Return ResourceManager.GetString("DE50024024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50025000() As String
            Get
                Return ResourceManager.GetString("DE50025000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50026600() As String
            Get
                Return ResourceManager.GetString("DE50026600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50030000() As String
            Get
                Return ResourceManager.GetString("DE50030000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50030010() As String
            Get
                Return ResourceManager.GetString("DE50030010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50030500() As String
            Get
                Return ResourceManager.GetString("DE50030500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50030600() As String
            Get
                Return ResourceManager.GetString("DE50030600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50030700() As String
            Get
                Return ResourceManager.GetString("DE50030700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50031000() As String
            Get
                Return ResourceManager.GetString("DE50031000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50033300() As String
            Get
                Return ResourceManager.GetString("DE50033300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50034200() As String
            Get
                Return ResourceManager.GetString("DE50034200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50038800() As String
            Get
                Return ResourceManager.GetString("DE50038800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040000() As String
            Get
                Return ResourceManager.GetString("DE50040000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040005() As String
            Get
                Return ResourceManager.GetString("DE50040005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040010() As String
            Get
                Return ResourceManager.GetString("DE50040010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040011() As String
            Get
                Return ResourceManager.GetString("DE50040011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040012() As String
            Get
                Return ResourceManager.GetString("DE50040012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040013() As String
            Get
                Return ResourceManager.GetString("DE50040013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040014() As String
            Get
                Return ResourceManager.GetString("DE50040014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040015() As String
            Get
                Return ResourceManager.GetString("DE50040015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040016() As String
            Get
                Return ResourceManager.GetString("DE50040016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040017() As String
            Get
                Return ResourceManager.GetString("DE50040017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040018() As String
            Get
                Return ResourceManager.GetString("DE50040018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040019() As String
            Get
                Return ResourceManager.GetString("DE50040019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040020() As String
            Get
                Return ResourceManager.GetString("DE50040020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040021() As String
            Get
                Return ResourceManager.GetString("DE50040021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040022() As String
            Get
                Return ResourceManager.GetString("DE50040022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040033() As String
            Get
                Return ResourceManager.GetString("DE50040033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040038() As String
            Get
                Return ResourceManager.GetString("DE50040038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040040() As String
            Get
                Return ResourceManager.GetString("DE50040040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040048() As String
            Get
                Return ResourceManager.GetString("DE50040048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040050() As String
            Get
                Return ResourceManager.GetString("DE50040050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040051() As String
            Get
                Return ResourceManager.GetString("DE50040051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040052() As String
            Get
                Return ResourceManager.GetString("DE50040052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040060() As String
            Get
                Return ResourceManager.GetString("DE50040060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040061() As String
            Get
                Return ResourceManager.GetString("DE50040061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040062() As String
            Get
                Return ResourceManager.GetString("DE50040062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040063() As String
            Get
                Return ResourceManager.GetString("DE50040063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040075() As String
            Get
                Return ResourceManager.GetString("DE50040075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040084() As String
            Get
                Return ResourceManager.GetString("DE50040084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040085() As String
            Get
                Return ResourceManager.GetString("DE50040085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040086() As String
            Get
                Return ResourceManager.GetString("DE50040086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040087() As String
            Get
                Return ResourceManager.GetString("DE50040087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040088() As String
            Get
                Return ResourceManager.GetString("DE50040088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50040099() As String
            Get
                Return ResourceManager.GetString("DE50040099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50042500() As String
            Get
                Return ResourceManager.GetString("DE50042500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50044444() As String
            Get
                Return ResourceManager.GetString("DE50044444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50047010() As String
            Get
                Return ResourceManager.GetString("DE50047010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50050000() As String
            Get
                Return ResourceManager.GetString("DE50050000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50050201() As String
            Get
                Return ResourceManager.GetString("DE50050201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50050222() As String
            Get
                Return ResourceManager.GetString("DE50050222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50050999() As String
            Get
                Return ResourceManager.GetString("DE50050999", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060000() As String
            Get
                Return ResourceManager.GetString("DE50060000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060400() As String
            Get
                Return ResourceManager.GetString("DE50060400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060412() As String
            Get
                Return ResourceManager.GetString("DE50060412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060413() As String
            Get
                Return ResourceManager.GetString("DE50060413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060414() As String
            Get
                Return ResourceManager.GetString("DE50060414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060415() As String
            Get
                Return ResourceManager.GetString("DE50060415", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060416() As String
            Get
                Return ResourceManager.GetString("DE50060416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060417() As String
            Get
                Return ResourceManager.GetString("DE50060417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060418() As String
            Get
                Return ResourceManager.GetString("DE50060418", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060419() As String
            Get
                Return ResourceManager.GetString("DE50060419", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060420() As String
            Get
                Return ResourceManager.GetString("DE50060420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060421() As String
            Get
                Return ResourceManager.GetString("DE50060421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060422() As String
            Get
                Return ResourceManager.GetString("DE50060422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060423() As String
            Get
                Return ResourceManager.GetString("DE50060423", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060424() As String
            Get
                Return ResourceManager.GetString("DE50060424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060425() As String
            Get
                Return ResourceManager.GetString("DE50060425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50060474() As String
            Get
                Return ResourceManager.GetString("DE50060474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50061741() As String
            Get
                Return ResourceManager.GetString("DE50061741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069126() As String
            Get
                Return ResourceManager.GetString("DE50069126", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069146() As String
            Get
                Return ResourceManager.GetString("DE50069146", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069187() As String
            Get
                Return ResourceManager.GetString("DE50069187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069241() As String
            Get
                Return ResourceManager.GetString("DE50069241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069345() As String
            Get
                Return ResourceManager.GetString("DE50069345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069455() As String
            Get
                Return ResourceManager.GetString("DE50069455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069477() As String
            Get
                Return ResourceManager.GetString("DE50069477", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069693() As String
            Get
                Return ResourceManager.GetString("DE50069693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069842() As String
            Get
                Return ResourceManager.GetString("DE50069842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50069976() As String
            Get
                Return ResourceManager.GetString("DE50069976", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070010() As String
            Get
                Return ResourceManager.GetString("DE50070010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070011() As String
            Get
                Return ResourceManager.GetString("DE50070011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070024() As String
            Get
                Return ResourceManager.GetString("DE50070024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070050() As String
            Get
                Return ResourceManager.GetString("DE50070050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070051() As String
            Get
                Return ResourceManager.GetString("DE50070051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070052() As String
            Get
                Return ResourceManager.GetString("DE50070052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070053() As String
            Get
                Return ResourceManager.GetString("DE50070053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070054() As String
            Get
                Return ResourceManager.GetString("DE50070054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070055() As String
            Get
                Return ResourceManager.GetString("DE50070055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070056() As String
            Get
                Return ResourceManager.GetString("DE50070056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070057() As String
            Get
                Return ResourceManager.GetString("DE50070057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070058() As String
            Get
                Return ResourceManager.GetString("DE50070058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070059() As String
            Get
                Return ResourceManager.GetString("DE50070059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070060() As String
            Get
                Return ResourceManager.GetString("DE50070060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070061() As String
            Get
                Return ResourceManager.GetString("DE50070061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070062() As String
            Get
                Return ResourceManager.GetString("DE50070062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070063() As String
            Get
                Return ResourceManager.GetString("DE50070063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070064() As String
            Get
                Return ResourceManager.GetString("DE50070064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070065() As String
            Get
                Return ResourceManager.GetString("DE50070065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070324() As String
            Get
                Return ResourceManager.GetString("DE50070324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070371() As String
            Get
                Return ResourceManager.GetString("DE50070371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070435() As String
            Get
                Return ResourceManager.GetString("DE50070435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070436() As String
            Get
                Return ResourceManager.GetString("DE50070436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070437() As String
            Get
                Return ResourceManager.GetString("DE50070437", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070438() As String
            Get
                Return ResourceManager.GetString("DE50070438", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50070439() As String
            Get
                Return ResourceManager.GetString("DE50070439", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50073019() As String
            Get
                Return ResourceManager.GetString("DE50073019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50073024() As String
            Get
                Return ResourceManager.GetString("DE50073024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50073081() As String
            Get
                Return ResourceManager.GetString("DE50073081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080000() As String
            Get
                Return ResourceManager.GetString("DE50080000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080015() As String
            Get
                Return ResourceManager.GetString("DE50080015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080025() As String
            Get
                Return ResourceManager.GetString("DE50080025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080035() As String
            Get
                Return ResourceManager.GetString("DE50080035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080055() As String
            Get
                Return ResourceManager.GetString("DE50080055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080057() As String
            Get
                Return ResourceManager.GetString("DE50080057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080060() As String
            Get
                Return ResourceManager.GetString("DE50080060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080061() As String
            Get
                Return ResourceManager.GetString("DE50080061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080077() As String
            Get
                Return ResourceManager.GetString("DE50080077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080079() As String
            Get
                Return ResourceManager.GetString("DE50080079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080080() As String
            Get
                Return ResourceManager.GetString("DE50080080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080082() As String
            Get
                Return ResourceManager.GetString("DE50080082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080086() As String
            Get
                Return ResourceManager.GetString("DE50080086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080087() As String
            Get
                Return ResourceManager.GetString("DE50080087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080088() As String
            Get
                Return ResourceManager.GetString("DE50080088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080089() As String
            Get
                Return ResourceManager.GetString("DE50080089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080091() As String
            Get
                Return ResourceManager.GetString("DE50080091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080092() As String
            Get
                Return ResourceManager.GetString("DE50080092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080099() As String
            Get
                Return ResourceManager.GetString("DE50080099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50080300() As String
            Get
                Return ResourceManager.GetString("DE50080300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50083007() As String
            Get
                Return ResourceManager.GetString("DE50083007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50083838() As String
            Get
                Return ResourceManager.GetString("DE50083838", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50089400() As String
            Get
                Return ResourceManager.GetString("DE50089400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50090500() As String
            Get
                Return ResourceManager.GetString("DE50090500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50090900() As String
            Get
                Return ResourceManager.GetString("DE50090900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50092100() As String
            Get
                Return ResourceManager.GetString("DE50092100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50092200() As String
            Get
                Return ResourceManager.GetString("DE50092200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50092900() As String
            Get
                Return ResourceManager.GetString("DE50092900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50093000() As String
            Get
                Return ResourceManager.GetString("DE50093000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50093010() As String
            Get
                Return ResourceManager.GetString("DE50093010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50093400() As String
            Get
                Return ResourceManager.GetString("DE50093400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110200() As String
            Get
                Return ResourceManager.GetString("DE50110200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110400() As String
            Get
                Return ResourceManager.GetString("DE50110400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110500() As String
            Get
                Return ResourceManager.GetString("DE50110500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110636() As String
            Get
                Return ResourceManager.GetString("DE50110636", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110700() As String
            Get
                Return ResourceManager.GetString("DE50110700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110800() As String
            Get
                Return ResourceManager.GetString("DE50110800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110801() As String
            Get
                Return ResourceManager.GetString("DE50110801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110855() As String
            Get
                Return ResourceManager.GetString("DE50110855", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50110900() As String
            Get
                Return ResourceManager.GetString("DE50110900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50120000() As String
            Get
                Return ResourceManager.GetString("DE50120000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50120100() As String
            Get
                Return ResourceManager.GetString("DE50120100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50120383() As String
            Get
                Return ResourceManager.GetString("DE50120383", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50120500() As String
            Get
                Return ResourceManager.GetString("DE50120500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50120600() As String
            Get
                Return ResourceManager.GetString("DE50120600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50120800() As String
            Get
                Return ResourceManager.GetString("DE50120800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50120900() As String
            Get
                Return ResourceManager.GetString("DE50120900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50123400() As String
            Get
                Return ResourceManager.GetString("DE50123400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50127000() As String
            Get
                Return ResourceManager.GetString("DE50127000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50130000() As String
            Get
                Return ResourceManager.GetString("DE50130000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50130400() As String
            Get
                Return ResourceManager.GetString("DE50130400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50130600() As String
            Get
                Return ResourceManager.GetString("DE50130600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50131000() As String
            Get
                Return ResourceManager.GetString("DE50131000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50190000() As String
            Get
                Return ResourceManager.GetString("DE50190000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50190300() As String
            Get
                Return ResourceManager.GetString("DE50190300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50190400() As String
            Get
                Return ResourceManager.GetString("DE50190400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50210200() As String
            Get
                Return ResourceManager.GetString("DE50210200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50210295() As String
            Get
                Return ResourceManager.GetString("DE50210295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50210800() As String
            Get
                Return ResourceManager.GetString("DE50210800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50210900() As String
            Get
                Return ResourceManager.GetString("DE50210900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50220085() As String
            Get
                Return ResourceManager.GetString("DE50220085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50220101() As String
            Get
                Return ResourceManager.GetString("DE50220101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50220300() As String
            Get
                Return ResourceManager.GetString("DE50220300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50220500() As String
            Get
                Return ResourceManager.GetString("DE50220500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50220707() As String
            Get
                Return ResourceManager.GetString("DE50220707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50220900() As String
            Get
                Return ResourceManager.GetString("DE50220900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50230000() As String
            Get
                Return ResourceManager.GetString("DE50230000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50230600() As String
            Get
                Return ResourceManager.GetString("DE50230600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50230700() As String
            Get
                Return ResourceManager.GetString("DE50230700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50230800() As String
            Get
                Return ResourceManager.GetString("DE50230800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50230888() As String
            Get
                Return ResourceManager.GetString("DE50230888", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50234500() As String
            Get
                Return ResourceManager.GetString("DE50234500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50250200() As String
            Get
                Return ResourceManager.GetString("DE50250200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50310400() As String
            Get
                Return ResourceManager.GetString("DE50310400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50310900() As String
            Get
                Return ResourceManager.GetString("DE50310900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50320000() As String
            Get
                Return ResourceManager.GetString("DE50320000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50320191() As String
            Get
                Return ResourceManager.GetString("DE50320191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50320500() As String
            Get
                Return ResourceManager.GetString("DE50320500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50320600() As String
            Get
                Return ResourceManager.GetString("DE50320600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50320900() As String
            Get
                Return ResourceManager.GetString("DE50320900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50324000() As String
            Get
                Return ResourceManager.GetString("DE50324000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50330000() As String
            Get
                Return ResourceManager.GetString("DE50330000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50330200() As String
            Get
                Return ResourceManager.GetString("DE50330200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50330201() As String
            Get
                Return ResourceManager.GetString("DE50330201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50330300() As String
            Get
                Return ResourceManager.GetString("DE50330300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50330500() As String
            Get
                Return ResourceManager.GetString("DE50330500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50330600() As String
            Get
                Return ResourceManager.GetString("DE50330600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50334400() As String
            Get
                Return ResourceManager.GetString("DE50334400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50339900() As String
            Get
                Return ResourceManager.GetString("DE50339900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50400000() As String
            Get
                Return ResourceManager.GetString("DE50400000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50510300() As String
            Get
                Return ResourceManager.GetString("DE50510300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50520190() As String
            Get
                Return ResourceManager.GetString("DE50520190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50522222() As String
            Get
                Return ResourceManager.GetString("DE50522222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50530000() As String
            Get
                Return ResourceManager.GetString("DE50530000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50540028() As String
            Get
                Return ResourceManager.GetString("DE50540028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50550020() As String
            Get
                Return ResourceManager.GetString("DE50550020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50560102() As String
            Get
                Return ResourceManager.GetString("DE50560102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50561315() As String
            Get
                Return ResourceManager.GetString("DE50561315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50570018() As String
            Get
                Return ResourceManager.GetString("DE50570018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50570024() As String
            Get
                Return ResourceManager.GetString("DE50570024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50580005() As String
            Get
                Return ResourceManager.GetString("DE50580005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50580085() As String
            Get
                Return ResourceManager.GetString("DE50580085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50590000() As String
            Get
                Return ResourceManager.GetString("DE50590000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50592200() As String
            Get
                Return ResourceManager.GetString("DE50592200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50640015() As String
            Get
                Return ResourceManager.GetString("DE50640015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50650023() As String
            Get
                Return ResourceManager.GetString("DE50650023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50652124() As String
            Get
                Return ResourceManager.GetString("DE50652124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50661639() As String
            Get
                Return ResourceManager.GetString("DE50661639", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50661816() As String
            Get
                Return ResourceManager.GetString("DE50661816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50662299() As String
            Get
                Return ResourceManager.GetString("DE50662299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50662669() As String
            Get
                Return ResourceManager.GetString("DE50662669", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50663699() As String
            Get
                Return ResourceManager.GetString("DE50663699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50670009() As String
            Get
                Return ResourceManager.GetString("DE50670009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50670024() As String
            Get
                Return ResourceManager.GetString("DE50670024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50680002() As String
            Get
                Return ResourceManager.GetString("DE50680002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50680085() As String
            Get
                Return ResourceManager.GetString("DE50680085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50690000() As String
            Get
                Return ResourceManager.GetString("DE50690000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50691300() As String
            Get
                Return ResourceManager.GetString("DE50691300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50692100() As String
            Get
                Return ResourceManager.GetString("DE50692100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50740048() As String
            Get
                Return ResourceManager.GetString("DE50740048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50750094() As String
            Get
                Return ResourceManager.GetString("DE50750094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50761333() As String
            Get
                Return ResourceManager.GetString("DE50761333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50763319() As String
            Get
                Return ResourceManager.GetString("DE50763319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50780006() As String
            Get
                Return ResourceManager.GetString("DE50780006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50790000() As String
            Get
                Return ResourceManager.GetString("DE50790000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50793300() As String
            Get
                Return ResourceManager.GetString("DE50793300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50794300() As String
            Get
                Return ResourceManager.GetString("DE50794300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50810900() As String
            Get
                Return ResourceManager.GetString("DE50810900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50820292() As String
            Get
                Return ResourceManager.GetString("DE50820292", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50835800() As String
            Get
                Return ResourceManager.GetString("DE50835800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50840005() As String
            Get
                Return ResourceManager.GetString("DE50840005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50850049() As String
            Get
                Return ResourceManager.GetString("DE50850049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50850150() As String
            Get
                Return ResourceManager.GetString("DE50850150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50851952() As String
            Get
                Return ResourceManager.GetString("DE50851952", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50852553() As String
            Get
                Return ResourceManager.GetString("DE50852553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50852651() As String
            Get
                Return ResourceManager.GetString("DE50852651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50861393() As String
            Get
                Return ResourceManager.GetString("DE50861393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50861501() As String
            Get
                Return ResourceManager.GetString("DE50861501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50862311() As String
            Get
                Return ResourceManager.GetString("DE50862311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50862408() As String
            Get
                Return ResourceManager.GetString("DE50862408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50862703() As String
            Get
                Return ResourceManager.GetString("DE50862703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50862835() As String
            Get
                Return ResourceManager.GetString("DE50862835", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50862903() As String
            Get
                Return ResourceManager.GetString("DE50862903", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50863513() As String
            Get
                Return ResourceManager.GetString("DE50863513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50865224() As String
            Get
                Return ResourceManager.GetString("DE50865224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50865503() As String
            Get
                Return ResourceManager.GetString("DE50865503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50870005() As String
            Get
                Return ResourceManager.GetString("DE50870005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50870024() As String
            Get
                Return ResourceManager.GetString("DE50870024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50870324() As String
            Get
                Return ResourceManager.GetString("DE50870324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50870393() As String
            Get
                Return ResourceManager.GetString("DE50870393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50880050() As String
            Get
                Return ResourceManager.GetString("DE50880050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DE50880085() As String
            Get
                Return ResourceManager.GetString("DE50880085", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
