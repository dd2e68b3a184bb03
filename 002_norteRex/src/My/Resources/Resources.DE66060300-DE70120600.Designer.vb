Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66060300() As String
            Get
                Return ResourceManager.GetString("DE66060300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66061407() As String
            Get
                Return ResourceManager.GetString("DE66061407", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66061724() As String
            Get
                Return ResourceManager.GetString("DE66061724", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66062138() As String
            Get
                Return ResourceManager.GetString("DE66062138", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66062366() As String
            Get
                Return ResourceManager.GetString("DE66062366", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66069103() As String
            Get
                Return ResourceManager.GetString("DE66069103", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66069104() As String
            Get
                Return ResourceManager.GetString("DE66069104", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66069342() As String
            Get
                Return ResourceManager.GetString("DE66069342", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66070004() As String
            Get
                Return ResourceManager.GetString("DE66070004", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66070024() As String
            Get
                Return ResourceManager.GetString("DE66070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66070213() As String
            Get
                Return ResourceManager.GetString("DE66070213", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66070224() As String
            Get
                Return ResourceManager.GetString("DE66070224", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66080052() As String
            Get
                Return ResourceManager.GetString("DE66080052", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66090800() As String
            Get
                Return ResourceManager.GetString("DE66090800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66090900() As String
            Get
                Return ResourceManager.GetString("DE66090900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66091200() As String
            Get
                Return ResourceManager.GetString("DE66091200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66190000() As String
            Get
                Return ResourceManager.GetString("DE66190000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66240002() As String
            Get
                Return ResourceManager.GetString("DE66240002", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66250030() As String
            Get
                Return ResourceManager.GetString("DE66250030", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66251434() As String
            Get
                Return ResourceManager.GetString("DE66251434", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66261092() As String
            Get
                Return ResourceManager.GetString("DE66261092", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66261416() As String
            Get
                Return ResourceManager.GetString("DE66261416", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66270001() As String
            Get
                Return ResourceManager.GetString("DE66270001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66270024() As String
            Get
                Return ResourceManager.GetString("DE66270024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66280053() As String
            Get
                Return ResourceManager.GetString("DE66280053", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66290000() As String
            Get
                Return ResourceManager.GetString("DE66290000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66291300() As String
            Get
                Return ResourceManager.GetString("DE66291300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66291400() As String
            Get
                Return ResourceManager.GetString("DE66291400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66340018() As String
            Get
                Return ResourceManager.GetString("DE66340018", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66350036() As String
            Get
                Return ResourceManager.GetString("DE66350036", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66391200() As String
            Get
                Return ResourceManager.GetString("DE66391200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66391600() As String
            Get
                Return ResourceManager.GetString("DE66391600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66432700() As String
            Get
                Return ResourceManager.GetString("DE66432700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66440084() As String
            Get
                Return ResourceManager.GetString("DE66440084", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66450050() As String
            Get
                Return ResourceManager.GetString("DE66450050", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66451346() As String
            Get
                Return ResourceManager.GetString("DE66451346", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66451548() As String
            Get
                Return ResourceManager.GetString("DE66451548", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66451862() As String
            Get
                Return ResourceManager.GetString("DE66451862", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66452776() As String
            Get
                Return ResourceManager.GetString("DE66452776", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66470024() As String
            Get
                Return ResourceManager.GetString("DE66470024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66470035() As String
            Get
                Return ResourceManager.GetString("DE66470035", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66490000() As String
            Get
                Return ResourceManager.GetString("DE66490000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66491800() As String
            Get
                Return ResourceManager.GetString("DE66491800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66492600() As String
            Get
                Return ResourceManager.GetString("DE66492600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66492700() As String
            Get
                Return ResourceManager.GetString("DE66492700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66550070() As String
            Get
                Return ResourceManager.GetString("DE66550070", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66562053() As String
            Get
                Return ResourceManager.GetString("DE66562053", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66562300() As String
            Get
                Return ResourceManager.GetString("DE66562300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66640035() As String
            Get
                Return ResourceManager.GetString("DE66640035", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66650085() As String
            Get
                Return ResourceManager.GetString("DE66650085", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66661244() As String
            Get
                Return ResourceManager.GetString("DE66661244", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66661329() As String
            Get
                Return ResourceManager.GetString("DE66661329", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66661454() As String
            Get
                Return ResourceManager.GetString("DE66661454", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66662155() As String
            Get
                Return ResourceManager.GetString("DE66662155", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66662220() As String
            Get
                Return ResourceManager.GetString("DE66662220", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66670006() As String
            Get
                Return ResourceManager.GetString("DE66670006", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66670024() As String
            Get
                Return ResourceManager.GetString("DE66670024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66680013() As String
            Get
                Return ResourceManager.GetString("DE66680013", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66690000() As String
            Get
                Return ResourceManager.GetString("DE66690000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66692300() As String
            Get
                Return ResourceManager.GetString("DE66692300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66762332() As String
            Get
                Return ResourceManager.GetString("DE66762332", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE66762433() As String
            Get
                Return ResourceManager.GetString("DE66762433", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67020190() As String
            Get
                Return ResourceManager.GetString("DE67020190", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67040031() As String
            Get
                Return ResourceManager.GetString("DE67040031", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67040060() As String
            Get
                Return ResourceManager.GetString("DE67040060", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67040061() As String
            Get
                Return ResourceManager.GetString("DE67040061", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67040085() As String
            Get
                Return ResourceManager.GetString("DE67040085", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67050505() As String
            Get
                Return ResourceManager.GetString("DE67050505", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67051203() As String
            Get
                Return ResourceManager.GetString("DE67051203", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67060031() As String
            Get
                Return ResourceManager.GetString("DE67060031", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67070010() As String
            Get
                Return ResourceManager.GetString("DE67070010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67070024() As String
            Get
                Return ResourceManager.GetString("DE67070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67080050() As String
            Get
                Return ResourceManager.GetString("DE67080050", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67080085() As String
            Get
                Return ResourceManager.GetString("DE67080085", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67080086() As String
            Get
                Return ResourceManager.GetString("DE67080086", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67089440() As String
            Get
                Return ResourceManager.GetString("DE67089440", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67090000() As String
            Get
                Return ResourceManager.GetString("DE67090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67092300() As String
            Get
                Return ResourceManager.GetString("DE67092300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67220286() As String
            Get
                Return ResourceManager.GetString("DE67220286", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67230000() As String
            Get
                Return ResourceManager.GetString("DE67230000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67230001() As String
            Get
                Return ResourceManager.GetString("DE67230001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67240039() As String
            Get
                Return ResourceManager.GetString("DE67240039", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67250020() As String
            Get
                Return ResourceManager.GetString("DE67250020", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67262243() As String
            Get
                Return ResourceManager.GetString("DE67262243", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67262550() As String
            Get
                Return ResourceManager.GetString("DE67262550", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67270003() As String
            Get
                Return ResourceManager.GetString("DE67270003", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67270024() As String
            Get
                Return ResourceManager.GetString("DE67270024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67280051() As String
            Get
                Return ResourceManager.GetString("DE67280051", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67290000() As String
            Get
                Return ResourceManager.GetString("DE67290000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67290100() As String
            Get
                Return ResourceManager.GetString("DE67290100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67291700() As String
            Get
                Return ResourceManager.GetString("DE67291700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67291900() As String
            Get
                Return ResourceManager.GetString("DE67291900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67292200() As String
            Get
                Return ResourceManager.GetString("DE67292200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67352565() As String
            Get
                Return ResourceManager.GetString("DE67352565", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67390000() As String
            Get
                Return ResourceManager.GetString("DE67390000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67450048() As String
            Get
                Return ResourceManager.GetString("DE67450048", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67460041() As String
            Get
                Return ResourceManager.GetString("DE67460041", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67461424() As String
            Get
                Return ResourceManager.GetString("DE67461424", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67461733() As String
            Get
                Return ResourceManager.GetString("DE67461733", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE67462368() As String
            Get
                Return ResourceManager.GetString("DE67462368", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68000000() As String
            Get
                Return ResourceManager.GetString("DE68000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68020186() As String
            Get
                Return ResourceManager.GetString("DE68020186", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68030000() As String
            Get
                Return ResourceManager.GetString("DE68030000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68040007() As String
            Get
                Return ResourceManager.GetString("DE68040007", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68050101() As String
            Get
                Return ResourceManager.GetString("DE68050101", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68051004() As String
            Get
                Return ResourceManager.GetString("DE68051004", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68051207() As String
            Get
                Return ResourceManager.GetString("DE68051207", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68052230() As String
            Get
                Return ResourceManager.GetString("DE68052230", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68052328() As String
            Get
                Return ResourceManager.GetString("DE68052328", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68052863() As String
            Get
                Return ResourceManager.GetString("DE68052863", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68061505() As String
            Get
                Return ResourceManager.GetString("DE68061505", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68062105() As String
            Get
                Return ResourceManager.GetString("DE68062105", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68062730() As String
            Get
                Return ResourceManager.GetString("DE68062730", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68063479() As String
            Get
                Return ResourceManager.GetString("DE68063479", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68064222() As String
            Get
                Return ResourceManager.GetString("DE68064222", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68070024() As String
            Get
                Return ResourceManager.GetString("DE68070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68070030() As String
            Get
                Return ResourceManager.GetString("DE68070030", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68070212() As String
            Get
                Return ResourceManager.GetString("DE68070212", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68070224() As String
            Get
                Return ResourceManager.GetString("DE68070224", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68080030() As String
            Get
                Return ResourceManager.GetString("DE68080030", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68080031() As String
            Get
                Return ResourceManager.GetString("DE68080031", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68080085() As String
            Get
                Return ResourceManager.GetString("DE68080085", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68080086() As String
            Get
                Return ResourceManager.GetString("DE68080086", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68090000() As String
            Get
                Return ResourceManager.GetString("DE68090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68090900() As String
            Get
                Return ResourceManager.GetString("DE68090900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68091900() As String
            Get
                Return ResourceManager.GetString("DE68091900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68092000() As String
            Get
                Return ResourceManager.GetString("DE68092000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68092300() As String
            Get
                Return ResourceManager.GetString("DE68092300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68270024() As String
            Get
                Return ResourceManager.GetString("DE68270024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68270033() As String
            Get
                Return ResourceManager.GetString("DE68270033", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68290000() As String
            Get
                Return ResourceManager.GetString("DE68290000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68340058() As String
            Get
                Return ResourceManager.GetString("DE68340058", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68350048() As String
            Get
                Return ResourceManager.GetString("DE68350048", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68351557() As String
            Get
                Return ResourceManager.GetString("DE68351557", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68351865() As String
            Get
                Return ResourceManager.GetString("DE68351865", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68370024() As String
            Get
                Return ResourceManager.GetString("DE68370024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68370034() As String
            Get
                Return ResourceManager.GetString("DE68370034", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68390000() As String
            Get
                Return ResourceManager.GetString("DE68390000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68391500() As String
            Get
                Return ResourceManager.GetString("DE68391500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68452290() As String
            Get
                Return ResourceManager.GetString("DE68452290", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68462427() As String
            Get
                Return ResourceManager.GetString("DE68462427", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68490000() As String
            Get
                Return ResourceManager.GetString("DE68490000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE68492200() As String
            Get
                Return ResourceManager.GetString("DE68492200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69020190() As String
            Get
                Return ResourceManager.GetString("DE69020190", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69040045() As String
            Get
                Return ResourceManager.GetString("DE69040045", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69050001() As String
            Get
                Return ResourceManager.GetString("DE69050001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69051410() As String
            Get
                Return ResourceManager.GetString("DE69051410", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69051620() As String
            Get
                Return ResourceManager.GetString("DE69051620", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69051725() As String
            Get
                Return ResourceManager.GetString("DE69051725", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69061800() As String
            Get
                Return ResourceManager.GetString("DE69061800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69070024() As String
            Get
                Return ResourceManager.GetString("DE69070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69070032() As String
            Get
                Return ResourceManager.GetString("DE69070032", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69091200() As String
            Get
                Return ResourceManager.GetString("DE69091200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69091600() As String
            Get
                Return ResourceManager.GetString("DE69091600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69220186() As String
            Get
                Return ResourceManager.GetString("DE69220186", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69240075() As String
            Get
                Return ResourceManager.GetString("DE69240075", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69250035() As String
            Get
                Return ResourceManager.GetString("DE69250035", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69251445() As String
            Get
                Return ResourceManager.GetString("DE69251445", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69251755() As String
            Get
                Return ResourceManager.GetString("DE69251755", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69270024() As String
            Get
                Return ResourceManager.GetString("DE69270024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69270038() As String
            Get
                Return ResourceManager.GetString("DE69270038", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69280035() As String
            Get
                Return ResourceManager.GetString("DE69280035", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69290000() As String
            Get
                Return ResourceManager.GetString("DE69290000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69291000() As String
            Get
                Return ResourceManager.GetString("DE69291000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69291099() As String
            Get
                Return ResourceManager.GetString("DE69291099", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69362032() As String
            Get
                Return ResourceManager.GetString("DE69362032", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69400000() As String
            Get
                Return ResourceManager.GetString("DE69400000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69440007() As String
            Get
                Return ResourceManager.GetString("DE69440007", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69440060() As String
            Get
                Return ResourceManager.GetString("DE69440060", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69450065() As String
            Get
                Return ResourceManager.GetString("DE69450065", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69470024() As String
            Get
                Return ResourceManager.GetString("DE69470024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69470039() As String
            Get
                Return ResourceManager.GetString("DE69470039", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69490000() As String
            Get
                Return ResourceManager.GetString("DE69490000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE69491700() As String
            Get
                Return ResourceManager.GetString("DE69491700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70000000() As String
            Get
                Return ResourceManager.GetString("DE70000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70010080() As String
            Get
                Return ResourceManager.GetString("DE70010080", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70010424() As String
            Get
                Return ResourceManager.GetString("DE70010424", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70010500() As String
            Get
                Return ResourceManager.GetString("DE70010500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70010555() As String
            Get
                Return ResourceManager.GetString("DE70010555", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70010570() As String
            Get
                Return ResourceManager.GetString("DE70010570", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70010588() As String
            Get
                Return ResourceManager.GetString("DE70010588", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70010800() As String
            Get
                Return ResourceManager.GetString("DE70010800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70011200() As String
            Get
                Return ResourceManager.GetString("DE70011200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70011400() As String
            Get
                Return ResourceManager.GetString("DE70011400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70011500() As String
            Get
                Return ResourceManager.GetString("DE70011500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70011600() As String
            Get
                Return ResourceManager.GetString("DE70011600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70011700() As String
            Get
                Return ResourceManager.GetString("DE70011700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70011900() As String
            Get
                Return ResourceManager.GetString("DE70011900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70012000() As String
            Get
                Return ResourceManager.GetString("DE70012000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70012300() As String
            Get
                Return ResourceManager.GetString("DE70012300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70012400() As String
            Get
                Return ResourceManager.GetString("DE70012400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70012600() As String
            Get
                Return ResourceManager.GetString("DE70012600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70012700() As String
            Get
                Return ResourceManager.GetString("DE70012700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70012900() As String
            Get
                Return ResourceManager.GetString("DE70012900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70013000() As String
            Get
                Return ResourceManager.GetString("DE70013000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70013010() As String
            Get
                Return ResourceManager.GetString("DE70013010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70013400() As String
            Get
                Return ResourceManager.GetString("DE70013400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70013500() As String
            Get
                Return ResourceManager.GetString("DE70013500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70015000() As String
            Get
                Return ResourceManager.GetString("DE70015000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70015015() As String
            Get
                Return ResourceManager.GetString("DE70015015", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70015025() As String
            Get
                Return ResourceManager.GetString("DE70015025", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70015035() As String
            Get
                Return ResourceManager.GetString("DE70015035", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70017000() As String
            Get
                Return ResourceManager.GetString("DE70017000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70020270() As String
            Get
                Return ResourceManager.GetString("DE70020270", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70020300() As String
            Get
                Return ResourceManager.GetString("DE70020300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70020500() As String
            Get
                Return ResourceManager.GetString("DE70020500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70020570() As String
            Get
                Return ResourceManager.GetString("DE70020570", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70020800() As String
            Get
                Return ResourceManager.GetString("DE70020800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70021180() As String
            Get
                Return ResourceManager.GetString("DE70021180", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70022200() As String
            Get
                Return ResourceManager.GetString("DE70022200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70025175() As String
            Get
                Return ResourceManager.GetString("DE70025175", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70030014() As String
            Get
                Return ResourceManager.GetString("DE70030014", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70030300() As String
            Get
                Return ResourceManager.GetString("DE70030300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70030400() As String
            Get
                Return ResourceManager.GetString("DE70030400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70031000() As String
            Get
                Return ResourceManager.GetString("DE70031000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70032500() As String
            Get
                Return ResourceManager.GetString("DE70032500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70033100() As String
            Get
                Return ResourceManager.GetString("DE70033100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70035000() As String
            Get
                Return ResourceManager.GetString("DE70035000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040041() As String
            Get
                Return ResourceManager.GetString("DE70040041", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040045() As String
            Get
                Return ResourceManager.GetString("DE70040045", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040048() As String
            Get
                Return ResourceManager.GetString("DE70040048", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040060() As String
            Get
                Return ResourceManager.GetString("DE70040060", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040061() As String
            Get
                Return ResourceManager.GetString("DE70040061", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040062() As String
            Get
                Return ResourceManager.GetString("DE70040062", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040063() As String
            Get
                Return ResourceManager.GetString("DE70040063", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70040070() As String
            Get
                Return ResourceManager.GetString("DE70040070", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70045050() As String
            Get
                Return ResourceManager.GetString("DE70045050", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70050000() As String
            Get
                Return ResourceManager.GetString("DE70050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70051003() As String
            Get
                Return ResourceManager.GetString("DE70051003", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70051540() As String
            Get
                Return ResourceManager.GetString("DE70051540", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70051995() As String
            Get
                Return ResourceManager.GetString("DE70051995", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70052060() As String
            Get
                Return ResourceManager.GetString("DE70052060", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70053070() As String
            Get
                Return ResourceManager.GetString("DE70053070", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70054306() As String
            Get
                Return ResourceManager.GetString("DE70054306", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70070010() As String
            Get
                Return ResourceManager.GetString("DE70070010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70070024() As String
            Get
                Return ResourceManager.GetString("DE70070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70070324() As String
            Get
                Return ResourceManager.GetString("DE70070324", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70070362() As String
            Get
                Return ResourceManager.GetString("DE70070362", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70080000() As String
            Get
                Return ResourceManager.GetString("DE70080000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70080056() As String
            Get
                Return ResourceManager.GetString("DE70080056", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70080057() As String
            Get
                Return ResourceManager.GetString("DE70080057", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70080085() As String
            Get
                Return ResourceManager.GetString("DE70080085", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70080086() As String
            Get
                Return ResourceManager.GetString("DE70080086", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70080087() As String
            Get
                Return ResourceManager.GetString("DE70080087", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70080088() As String
            Get
                Return ResourceManager.GetString("DE70080088", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70089470() As String
            Get
                Return ResourceManager.GetString("DE70089470", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70089472() As String
            Get
                Return ResourceManager.GetString("DE70089472", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70090100() As String
            Get
                Return ResourceManager.GetString("DE70090100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70090124() As String
            Get
                Return ResourceManager.GetString("DE70090124", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70090500() As String
            Get
                Return ResourceManager.GetString("DE70090500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70091500() As String
            Get
                Return ResourceManager.GetString("DE70091500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70091510() As String
            Get
                Return ResourceManager.GetString("DE70091510", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70091600() As String
            Get
                Return ResourceManager.GetString("DE70091600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70091900() As String
            Get
                Return ResourceManager.GetString("DE70091900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70093200() As String
            Get
                Return ResourceManager.GetString("DE70093200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70093400() As String
            Get
                Return ResourceManager.GetString("DE70093400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70110088() As String
            Get
                Return ResourceManager.GetString("DE70110088", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70110500() As String
            Get
                Return ResourceManager.GetString("DE70110500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70120100() As String
            Get
                Return ResourceManager.GetString("DE70120100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70120400() As String
            Get
                Return ResourceManager.GetString("DE70120400", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70120500() As String
            Get
                Return ResourceManager.GetString("DE70120500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property DE70120600() As String
            Get
                Return ResourceManager.GetString("DE70120600", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
