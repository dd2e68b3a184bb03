Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM858 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM858() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM858", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM859 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM859() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM859", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMM860 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMM860() As String
            Get
                Return ResourceManager.GetString("HYVEDEMM860", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMMCAR ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMMCAR() As String
            Get
                Return ResourceManager.GetString("HYVEDEMMCAR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME01 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME01() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME01", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME02 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME02() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME02", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME03 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME03() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME03", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME04 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME04() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME04", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME05 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME05() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME05", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME06 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME06() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME06", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME07 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME07() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME07", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME08 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME08() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME08", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME09 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME09() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME09", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME10 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME10() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME11 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME11() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME12 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME12() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME13 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME13() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME13", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME14 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME14() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME14", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME15 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME15() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME15", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME16 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME16() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME16", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME17 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME17() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME17", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME18 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME18() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME18", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME19 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME19() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME19", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME20 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME20() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME20", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME21 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME21() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME21", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME22 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME22() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME22", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME23 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME23() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME23", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME24 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME24() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME24", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME25 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME25() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME25", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME26 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME26() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME26", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME27 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME27() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME27", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME28 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME28() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME28", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME29 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME29() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME29", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME30 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME30() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME30", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME31 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME31() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME31", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME32 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME32() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME32", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME33 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME33() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME33", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME34 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME34() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME34", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME35 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME35() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME35", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME36 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME36() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME36", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME37 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME37() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME37", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME38 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME38() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME38", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME39 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME39() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME39", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME40 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME40() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME40", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME41 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME41() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME41", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME42 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME42() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME42", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME43 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME43() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME43", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME44 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME44() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME44", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME45 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME45() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME45", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME46 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME46() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME46", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME47 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME47() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME47", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME48 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME48() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME48", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME49 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME49() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME49", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME50 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME50() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME50", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME52 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME52() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME52", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME55 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME55() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME55", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME56 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME56() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME56", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME57 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME57() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME57", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME58 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME58() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME58", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME59 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME59() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME59", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME60 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME60() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME60", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME61 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME61() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME61", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME62 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME62() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME62", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME63 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME63() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME63", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME64 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME64() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME64", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME65 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME65() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME65", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME66 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME66() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME66", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME67 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME67() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME67", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME68 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME68() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME68", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME69 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME69() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME69", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME70 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME70() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME70", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME71 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME71() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME71", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME72 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME72() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME72", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME73 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME73() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME73", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME74 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME74() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME74", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME75 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME75() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME75", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME76 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME76() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME76", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME77 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME77() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME77", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME78 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME78() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME78", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME79 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME79() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME79", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME80 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME80() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME80", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME81 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME81() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME81", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME82 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME82() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME82", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME83 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME83() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME83", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME84 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME84() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME84", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME85 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME85() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME85", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME86 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME86() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME86", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME87 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME87() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME87", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME88 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME88() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME88", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME89 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME89() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME89", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME90 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME90() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME90", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME91 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME91() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME91", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME92 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME92() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME92", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME93 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME93() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME93", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME94 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME94() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME94", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME95 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME95() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME95", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME96 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME96() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME96", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME97 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME97() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME97", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME98 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME98() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME98", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMME99 ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMME99() As String
            Get
                Return ResourceManager.GetString("HYVEDEMME99", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die HYVEDEMMXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property HYVEDEMMXXX() As String
            Get
                Return ResourceManager.GetString("HYVEDEMMXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die IBBBDEBBXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property IBBBDEBBXXX() As String
            Get
                Return ResourceManager.GetString("IBBBDEBBXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die IBBFDE81XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property IBBFDE81XXX() As String
            Get
                Return ResourceManager.GetString("IBBFDE81XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die IBKBDES1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property IBKBDES1XXX() As String
            Get
                Return ResourceManager.GetString("IBKBDES1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ICBKDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property ICBKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ICBKDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ICBVDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property ICBVDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ICBVDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ICICDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property ICICDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ICICDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ICRDDE71XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property ICRDDE71XXX() As String
            Get
                Return ResourceManager.GetString("ICRDDE71XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die IKBDDEDDDIR ähnelt.
        '''</summary>
        Friend ReadOnly Property IKBDDEDDDIR() As String
            Get
                Return ResourceManager.GetString("IKBDDEDDDIR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die IKBDDEDDXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property IKBDDEDDXXX() As String
            Get
                Return ResourceManager.GetString("IKBDDEDDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ILBXDE8XXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property ILBXDE8XXXX() As String
            Get
                Return ResourceManager.GetString("ILBXDE8XXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die IMMODE5MXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property IMMODE5MXXX() As String
            Get
                Return ResourceManager.GetString("IMMODE5MXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die INGBDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property INGBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("INGBDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die INGDDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property INGDDEFFXXX() As String
            Get
                Return ResourceManager.GetString("INGDDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die INVODEF2XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property INVODEF2XXX() As String
            Get
                Return ResourceManager.GetString("INVODEF2XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die IRVTDEFXXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property IRVTDEFXXXX() As String
            Get
                Return ResourceManager.GetString("IRVTDEFXXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBKDEFXDUS ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBKDEFXDUS() As String
            Get
                Return ResourceManager.GetString("ISBKDEFXDUS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBKDEFXGEL ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBKDEFXGEL() As String
            Get
                Return ResourceManager.GetString("ISBKDEFXGEL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBKDEFXKOL ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBKDEFXKOL() As String
            Get
                Return ResourceManager.GetString("ISBKDEFXKOL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBKDEFXMUN ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBKDEFXMUN() As String
            Get
                Return ResourceManager.GetString("ISBKDEFXMUN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBKDEFXNUR ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBKDEFXNUR() As String
            Get
                Return ResourceManager.GetString("ISBKDEFXNUR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBKDEFXSTU ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBKDEFXSTU() As String
            Get
                Return ResourceManager.GetString("ISBKDEFXSTU", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBKDEFXXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBKDEFXXXX() As String
            Get
                Return ResourceManager.GetString("ISBKDEFXXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die ISBRDE55XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property ISBRDE55XXX() As String
            Get
                Return ResourceManager.GetString("ISBRDE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die JPMGDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property JPMGDEFFXXX() As String
            Get
                Return ResourceManager.GetString("JPMGDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die JTBPDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property JTBPDEFFXXX() As String
            Get
                Return ResourceManager.GetString("JTBPDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die JYBADEHHXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property JYBADEHHXXX() As String
            Get
                Return ResourceManager.GetString("JYBADEHHXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KARSDE66XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KARSDE66XXX() As String
            Get
                Return ResourceManager.GetString("KARSDE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KFWIDEFF100 ähnelt.
        '''</summary>
        Friend ReadOnly Property KFWIDEFF100() As String
            Get
                Return ResourceManager.GetString("KFWIDEFF100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KFWIDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KFWIDEFFXXX() As String
            Get
                Return ResourceManager.GetString("KFWIDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KHMIDEMMXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KHMIDEMMXXX() As String
            Get
                Return ResourceManager.GetString("KHMIDEMMXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KLRNDEBEXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KLRNDEBEXXX() As String
            Get
                Return ResourceManager.GetString("KLRNDEBEXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KOEXDEFAXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KOEXDEFAXXX() As String
            Get
                Return ResourceManager.GetString("KOEXDEFAXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KREDDEDDXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KREDDEDDXXX() As String
            Get
                Return ResourceManager.GetString("KREDDEDDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KRSADE55XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KRSADE55XXX() As String
            Get
                Return ResourceManager.GetString("KRSADE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die KTAGDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property KTAGDEFFXXX() As String
            Get
                Return ResourceManager.GetString("KTAGDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LAMPDEDDXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LAMPDEDDXXX() As String
            Get
                Return ResourceManager.GetString("LAMPDEDDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LAREDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LAREDEFFXXX() As String
            Get
                Return ResourceManager.GetString("LAREDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LBSODEB1BLN ähnelt.
        '''</summary>
        Friend ReadOnly Property LBSODEB1BLN() As String
            Get
                Return ResourceManager.GetString("LBSODEB1BLN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LBSODEB1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LBSODEB1XXX() As String
            Get
                Return ResourceManager.GetString("LBSODEB1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LBSWDE31XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LBSWDE31XXX() As String
            Get
                Return ResourceManager.GetString("LBSWDE31XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LFFBDEMMXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LFFBDEMMXXX() As String
            Get
                Return ResourceManager.GetString("LFFBDEMMXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LKBWDE6K600 ähnelt.
        '''</summary>
        Friend ReadOnly Property LKBWDE6K600() As String
            Get
                Return ResourceManager.GetString("LKBWDE6K600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LKBWDE6KXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LKBWDE6KXXX() As String
            Get
                Return ResourceManager.GetString("LKBWDE6KXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LOEBDEBBXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LOEBDEBBXXX() As String
            Get
                Return ResourceManager.GetString("LOEBDEBBXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LRFSDE31XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LRFSDE31XXX() As String
            Get
                Return ResourceManager.GetString("LRFSDE31XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die LUHSDE6AXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property LUHSDE6AXXX() As String
            Get
                Return ResourceManager.GetString("LUHSDE6AXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MACODEB1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property MACODEB1XXX() As String
            Get
                Return ResourceManager.GetString("MACODEB1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MAIFDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property MAIFDEFFXXX() As String
            Get
                Return ResourceManager.GetString("MAIFDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51AHR ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51AHR() As String
            Get
                Return ResourceManager.GetString("MALADE51AHR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51AKI ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51AKI() As String
            Get
                Return ResourceManager.GetString("MALADE51AKI", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51BIT ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51BIT() As String
            Get
                Return ResourceManager.GetString("MALADE51BIT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51BKS ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51BKS() As String
            Get
                Return ResourceManager.GetString("MALADE51BKS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51BMB ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51BMB() As String
            Get
                Return ResourceManager.GetString("MALADE51BMB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51COC ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51COC() As String
            Get
                Return ResourceManager.GetString("MALADE51COC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51DAU ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51DAU() As String
            Get
                Return ResourceManager.GetString("MALADE51DAU", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51DKH ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51DKH() As String
            Get
                Return ResourceManager.GetString("MALADE51DKH", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51EMZ ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51EMZ() As String
            Get
                Return ResourceManager.GetString("MALADE51EMZ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51KAD ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51KAD() As String
            Get
                Return ResourceManager.GetString("MALADE51KAD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51KLK ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51KLK() As String
            Get
                Return ResourceManager.GetString("MALADE51KLK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51KLS ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51KLS() As String
            Get
                Return ResourceManager.GetString("MALADE51KLS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51KOB ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51KOB() As String
            Get
                Return ResourceManager.GetString("MALADE51KOB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51KRE ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51KRE() As String
            Get
                Return ResourceManager.GetString("MALADE51KRE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51KUS ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51KUS() As String
            Get
                Return ResourceManager.GetString("MALADE51KUS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51LAS ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51LAS() As String
            Get
                Return ResourceManager.GetString("MALADE51LAS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51LUH ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51LUH() As String
            Get
                Return ResourceManager.GetString("MALADE51LUH", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51MNZ ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51MNZ() As String
            Get
                Return ResourceManager.GetString("MALADE51MNZ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51MYN ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51MYN() As String
            Get
                Return ResourceManager.GetString("MALADE51MYN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51NWD ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51NWD() As String
            Get
                Return ResourceManager.GetString("MALADE51NWD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51ROK ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51ROK() As String
            Get
                Return ResourceManager.GetString("MALADE51ROK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51SIM ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51SIM() As String
            Get
                Return ResourceManager.GetString("MALADE51SIM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51SPY ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51SPY() As String
            Get
                Return ResourceManager.GetString("MALADE51SPY", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51SWP ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51SWP() As String
            Get
                Return ResourceManager.GetString("MALADE51SWP", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MALADE51WOR ähnelt.
        '''</summary>
        Friend ReadOnly Property MALADE51WOR() As String
            Get
                Return ResourceManager.GetString("MALADE51WOR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MANSDE66XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property MANSDE66XXX() As String
            Get
                Return ResourceManager.GetString("MANSDE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARBDE6GXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property MARBDE6GXXX() As String
            Get
                Return ResourceManager.GetString("MARBDE6GXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1100 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1100() As String
            Get
                Return ResourceManager.GetString("MARKDEF1100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1130 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1130() As String
            Get
                Return ResourceManager.GetString("MARKDEF1130", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1150 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1150() As String
            Get
                Return ResourceManager.GetString("MARKDEF1150", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1200 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1200() As String
            Get
                Return ResourceManager.GetString("MARKDEF1200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1210 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1210() As String
            Get
                Return ResourceManager.GetString("MARKDEF1210", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1230 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1230() As String
            Get
                Return ResourceManager.GetString("MARKDEF1230", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1250 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1250() As String
            Get
                Return ResourceManager.GetString("MARKDEF1250", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1260 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1260() As String
            Get
                Return ResourceManager.GetString("MARKDEF1260", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1265 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1265() As String
            Get
                Return ResourceManager.GetString("MARKDEF1265", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1280 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1280() As String
            Get
                Return ResourceManager.GetString("MARKDEF1280", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1290 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1290() As String
            Get
                Return ResourceManager.GetString("MARKDEF1290", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1300 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1300() As String
            Get
                Return ResourceManager.GetString("MARKDEF1300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1360 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1360() As String
            Get
                Return ResourceManager.GetString("MARKDEF1360", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1370 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1370() As String
            Get
                Return ResourceManager.GetString("MARKDEF1370", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1430 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1430() As String
            Get
                Return ResourceManager.GetString("MARKDEF1430", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1440 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1440() As String
            Get
                Return ResourceManager.GetString("MARKDEF1440", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1450 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1450() As String
            Get
                Return ResourceManager.GetString("MARKDEF1450", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1470 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1470() As String
            Get
                Return ResourceManager.GetString("MARKDEF1470", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1480 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1480() As String
            Get
                Return ResourceManager.GetString("MARKDEF1480", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1500 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1500() As String
            Get
                Return ResourceManager.GetString("MARKDEF1500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1513 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1513() As String
            Get
                Return ResourceManager.GetString("MARKDEF1513", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1545 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1545() As String
            Get
                Return ResourceManager.GetString("MARKDEF1545", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1550 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1550() As String
            Get
                Return ResourceManager.GetString("MARKDEF1550", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1570 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1570() As String
            Get
                Return ResourceManager.GetString("MARKDEF1570", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1590 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1590() As String
            Get
                Return ResourceManager.GetString("MARKDEF1590", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1600 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1600() As String
            Get
                Return ResourceManager.GetString("MARKDEF1600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1630 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1630() As String
            Get
                Return ResourceManager.GetString("MARKDEF1630", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1640 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1640() As String
            Get
                Return ResourceManager.GetString("MARKDEF1640", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1660 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1660() As String
            Get
                Return ResourceManager.GetString("MARKDEF1660", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1680 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1680() As String
            Get
                Return ResourceManager.GetString("MARKDEF1680", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1694 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1694() As String
            Get
                Return ResourceManager.GetString("MARKDEF1694", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1700 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1700() As String
            Get
                Return ResourceManager.GetString("MARKDEF1700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1720 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1720() As String
            Get
                Return ResourceManager.GetString("MARKDEF1720", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1750 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1750() As String
            Get
                Return ResourceManager.GetString("MARKDEF1750", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1760 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1760() As String
            Get
                Return ResourceManager.GetString("MARKDEF1760", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1773 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1773() As String
            Get
                Return ResourceManager.GetString("MARKDEF1773", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1790 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1790() As String
            Get
                Return ResourceManager.GetString("MARKDEF1790", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1810 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1810() As String
            Get
                Return ResourceManager.GetString("MARKDEF1810", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1820 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1820() As String
            Get
                Return ResourceManager.GetString("MARKDEF1820", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1850 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1850() As String
            Get
                Return ResourceManager.GetString("MARKDEF1850", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1860 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1860() As String
            Get
                Return ResourceManager.GetString("MARKDEF1860", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEF1870 ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEF1870() As String
            Get
                Return ResourceManager.GetString("MARKDEF1870", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MARKDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property MARKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("MARKDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MCRDDEHHXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property MCRDDEHHXXX() As String
            Get
                Return ResourceManager.GetString("MCRDDEHHXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MEBEDE6SDCB ähnelt.
        '''</summary>
        Friend ReadOnly Property MEBEDE6SDCB() As String
            Get
                Return ResourceManager.GetString("MEBEDE6SDCB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MEFIDEMM100 ähnelt.
        '''</summary>
        Friend ReadOnly Property MEFIDEMM100() As String
            Get
                Return ResourceManager.GetString("MEFIDEMM100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MEFIDEMM200 ähnelt.
        '''</summary>
        Friend ReadOnly Property MEFIDEMM200() As String
            Get
                Return ResourceManager.GetString("MEFIDEMM200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MEFIDEMM300 ähnelt.
        '''</summary>
        Friend ReadOnly Property MEFIDEMM300() As String
            Get
                Return ResourceManager.GetString("MEFIDEMM300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MEFIDEMM501 ähnelt.
        '''</summary>
        Friend ReadOnly Property MEFIDEMM501() As String
            Get
                Return ResourceManager.GetString("MEFIDEMM501", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die MEFIDEMMXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property MEFIDEMMXXX() As String
            Get
                Return ResourceManager.GetString("MEFIDEMMXXX", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
