Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property DE36040039() As String
            Get
                Return ResourceManager.GetString("DE36040039", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36040060() As String
            Get
                Return ResourceManager.GetString("DE36040060", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36040061() As String
            Get
                Return ResourceManager.GetString("DE36040061", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36040085() As String
            Get
                Return ResourceManager.GetString("DE36040085", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36050105() As String
            Get
                Return ResourceManager.GetString("DE36050105", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36060192() As String
            Get
                Return ResourceManager.GetString("DE36060192", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36060295() As String
            Get
                Return ResourceManager.GetString("DE36060295", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36060488() As String
            Get
                Return ResourceManager.GetString("DE36060488", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36060591() As String
            Get
                Return ResourceManager.GetString("DE36060591", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36070024() As String
            Get
                Return ResourceManager.GetString("DE36070024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36070050() As String
            Get
                Return ResourceManager.GetString("DE36070050", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36070208() As String
            Get
                Return ResourceManager.GetString("DE36070208", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36070224() As String
            Get
                Return ResourceManager.GetString("DE36070224", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36080080() As String
            Get
                Return ResourceManager.GetString("DE36080080", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36080085() As String
            Get
                Return ResourceManager.GetString("DE36080085", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36089321() As String
            Get
                Return ResourceManager.GetString("DE36089321", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36240045() As String
            Get
                Return ResourceManager.GetString("DE36240045", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36250000() As String
            Get
                Return ResourceManager.GetString("DE36250000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36270024() As String
            Get
                Return ResourceManager.GetString("DE36270024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36270048() As String
            Get
                Return ResourceManager.GetString("DE36270048", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36280071() As String
            Get
                Return ResourceManager.GetString("DE36280071", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36540046() As String
            Get
                Return ResourceManager.GetString("DE36540046", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36550000() As String
            Get
                Return ResourceManager.GetString("DE36550000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36570024() As String
            Get
                Return ResourceManager.GetString("DE36570024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36570049() As String
            Get
                Return ResourceManager.GetString("DE36570049", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE36580072() As String
            Get
                Return ResourceManager.GetString("DE36580072", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37000000() As String
            Get
                Return ResourceManager.GetString("DE37000000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37010050() As String
            Get
                Return ResourceManager.GetString("DE37010050", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37010600() As String
            Get
                Return ResourceManager.GetString("DE37010600", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37010699() As String
            Get
                Return ResourceManager.GetString("DE37010699", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37011000() As String
            Get
                Return ResourceManager.GetString("DE37011000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37019000() As String
            Get
                Return ResourceManager.GetString("DE37019000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37020090() As String
            Get
                Return ResourceManager.GetString("DE37020090", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37020200() As String
            Get
                Return ResourceManager.GetString("DE37020200", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37020400() As String
            Get
                Return ResourceManager.GetString("DE37020400", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37020500() As String
            Get
                Return ResourceManager.GetString("DE37020500", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37020600() As String
            Get
                Return ResourceManager.GetString("DE37020600", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37020900() As String
            Get
                Return ResourceManager.GetString("DE37020900", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37021500() As String
            Get
                Return ResourceManager.GetString("DE37021500", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37021548() As String
            Get
                Return ResourceManager.GetString("DE37021548", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37027000() As String
            Get
                Return ResourceManager.GetString("DE37027000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37030700() As String
            Get
                Return ResourceManager.GetString("DE37030700", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37030800() As String
            Get
                Return ResourceManager.GetString("DE37030800", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37040037() As String
            Get
                Return ResourceManager.GetString("DE37040037", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37040044() As String
            Get
                Return ResourceManager.GetString("DE37040044", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37040048() As String
            Get
                Return ResourceManager.GetString("DE37040048", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37040060() As String
            Get
                Return ResourceManager.GetString("DE37040060", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37040061() As String
            Get
                Return ResourceManager.GetString("DE37040061", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37050198() As String
            Get
                Return ResourceManager.GetString("DE37050198", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37050299() As String
            Get
                Return ResourceManager.GetString("DE37050299", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37060120() As String
            Get
                Return ResourceManager.GetString("DE37060120", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37060193() As String
            Get
                Return ResourceManager.GetString("DE37060193", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37060194() As String
            Get
                Return ResourceManager.GetString("DE37060194", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37060590() As String
            Get
                Return ResourceManager.GetString("DE37060590", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37060993() As String
            Get
                Return ResourceManager.GetString("DE37060993", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37062124() As String
            Get
                Return ResourceManager.GetString("DE37062124", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37062365() As String
            Get
                Return ResourceManager.GetString("DE37062365", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37062600() As String
            Get
                Return ResourceManager.GetString("DE37062600", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37063367() As String
            Get
                Return ResourceManager.GetString("DE37063367", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069101() As String
            Get
                Return ResourceManager.GetString("DE37069101", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069103() As String
            Get
                Return ResourceManager.GetString("DE37069103", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069125() As String
            Get
                Return ResourceManager.GetString("DE37069125", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069153() As String
            Get
                Return ResourceManager.GetString("DE37069153", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069164() As String
            Get
                Return ResourceManager.GetString("DE37069164", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069252() As String
            Get
                Return ResourceManager.GetString("DE37069252", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069302() As String
            Get
                Return ResourceManager.GetString("DE37069302", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069303() As String
            Get
                Return ResourceManager.GetString("DE37069303", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069306() As String
            Get
                Return ResourceManager.GetString("DE37069306", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069322() As String
            Get
                Return ResourceManager.GetString("DE37069322", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069330() As String
            Get
                Return ResourceManager.GetString("DE37069330", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069331() As String
            Get
                Return ResourceManager.GetString("DE37069331", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069342() As String
            Get
                Return ResourceManager.GetString("DE37069342", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069354() As String
            Get
                Return ResourceManager.GetString("DE37069354", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069355() As String
            Get
                Return ResourceManager.GetString("DE37069355", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069381() As String
            Get
                Return ResourceManager.GetString("DE37069381", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069401() As String
            Get
                Return ResourceManager.GetString("DE37069401", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069405() As String
            Get
                Return ResourceManager.GetString("DE37069405", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069412() As String
            Get
                Return ResourceManager.GetString("DE37069412", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069427() As String
            Get
                Return ResourceManager.GetString("DE37069427", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069429() As String
            Get
                Return ResourceManager.GetString("DE37069429", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069472() As String
            Get
                Return ResourceManager.GetString("DE37069472", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069520() As String
            Get
                Return ResourceManager.GetString("DE37069520", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069521() As String
            Get
                Return ResourceManager.GetString("DE37069521", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069524() As String
            Get
                Return ResourceManager.GetString("DE37069524", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069627() As String
            Get
                Return ResourceManager.GetString("DE37069627", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069639() As String
            Get
                Return ResourceManager.GetString("DE37069639", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069642() As String
            Get
                Return ResourceManager.GetString("DE37069642", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069707() As String
            Get
                Return ResourceManager.GetString("DE37069707", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069720() As String
            Get
                Return ResourceManager.GetString("DE37069720", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069805() As String
            Get
                Return ResourceManager.GetString("DE37069805", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069833() As String
            Get
                Return ResourceManager.GetString("DE37069833", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069840() As String
            Get
                Return ResourceManager.GetString("DE37069840", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37069991() As String
            Get
                Return ResourceManager.GetString("DE37069991", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37070000() As String
            Get
                Return ResourceManager.GetString("DE37070000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37070024() As String
            Get
                Return ResourceManager.GetString("DE37070024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37070060() As String
            Get
                Return ResourceManager.GetString("DE37070060", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37070209() As String
            Get
                Return ResourceManager.GetString("DE37070209", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37070224() As String
            Get
                Return ResourceManager.GetString("DE37070224", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080040() As String
            Get
                Return ResourceManager.GetString("DE37080040", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080085() As String
            Get
                Return ResourceManager.GetString("DE37080085", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080086() As String
            Get
                Return ResourceManager.GetString("DE37080086", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080087() As String
            Get
                Return ResourceManager.GetString("DE37080087", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080088() As String
            Get
                Return ResourceManager.GetString("DE37080088", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080089() As String
            Get
                Return ResourceManager.GetString("DE37080089", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080090() As String
            Get
                Return ResourceManager.GetString("DE37080090", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080091() As String
            Get
                Return ResourceManager.GetString("DE37080091", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080092() As String
            Get
                Return ResourceManager.GetString("DE37080092", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080093() As String
            Get
                Return ResourceManager.GetString("DE37080093", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080094() As String
            Get
                Return ResourceManager.GetString("DE37080094", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080095() As String
            Get
                Return ResourceManager.GetString("DE37080095", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080096() As String
            Get
                Return ResourceManager.GetString("DE37080096", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080097() As String
            Get
                Return ResourceManager.GetString("DE37080097", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080098() As String
            Get
                Return ResourceManager.GetString("DE37080098", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37080099() As String
            Get
                Return ResourceManager.GetString("DE37080099", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37089340() As String
            Get
                Return ResourceManager.GetString("DE37089340", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37089342() As String
            Get
                Return ResourceManager.GetString("DE37089342", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37160087() As String
            Get
                Return ResourceManager.GetString("DE37160087", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37161289() As String
            Get
                Return ResourceManager.GetString("DE37161289", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37540050() As String
            Get
                Return ResourceManager.GetString("DE37540050", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37551020() As String
            Get
                Return ResourceManager.GetString("DE37551020", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37551440() As String
            Get
                Return ResourceManager.GetString("DE37551440", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37551780() As String
            Get
                Return ResourceManager.GetString("DE37551780", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37560092() As String
            Get
                Return ResourceManager.GetString("DE37560092", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37570024() As String
            Get
                Return ResourceManager.GetString("DE37570024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE37570064() As String
            Get
                Return ResourceManager.GetString("DE37570064", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38010053() As String
            Get
                Return ResourceManager.GetString("DE38010053", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38010700() As String
            Get
                Return ResourceManager.GetString("DE38010700", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38010900() As String
            Get
                Return ResourceManager.GetString("DE38010900", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38010999() As String
            Get
                Return ResourceManager.GetString("DE38010999", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011000() As String
            Get
                Return ResourceManager.GetString("DE38011000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011001() As String
            Get
                Return ResourceManager.GetString("DE38011001", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011002() As String
            Get
                Return ResourceManager.GetString("DE38011002", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011003() As String
            Get
                Return ResourceManager.GetString("DE38011003", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011004() As String
            Get
                Return ResourceManager.GetString("DE38011004", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011005() As String
            Get
                Return ResourceManager.GetString("DE38011005", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011006() As String
            Get
                Return ResourceManager.GetString("DE38011006", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011007() As String
            Get
                Return ResourceManager.GetString("DE38011007", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38011008() As String
            Get
                Return ResourceManager.GetString("DE38011008", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38020090() As String
            Get
                Return ResourceManager.GetString("DE38020090", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38040007() As String
            Get
                Return ResourceManager.GetString("DE38040007", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38050000() As String
            Get
                Return ResourceManager.GetString("DE38050000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38051290() As String
            Get
                Return ResourceManager.GetString("DE38051290", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38060186() As String
            Get
                Return ResourceManager.GetString("DE38060186", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38070024() As String
            Get
                Return ResourceManager.GetString("DE38070024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38070059() As String
            Get
                Return ResourceManager.GetString("DE38070059", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38070408() As String
            Get
                Return ResourceManager.GetString("DE38070408", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38070424() As String
            Get
                Return ResourceManager.GetString("DE38070424", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38070724() As String
            Get
                Return ResourceManager.GetString("DE38070724", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38077724() As String
            Get
                Return ResourceManager.GetString("DE38077724", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38080055() As String
            Get
                Return ResourceManager.GetString("DE38080055", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38160220() As String
            Get
                Return ResourceManager.GetString("DE38160220", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38250110() As String
            Get
                Return ResourceManager.GetString("DE38250110", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38260082() As String
            Get
                Return ResourceManager.GetString("DE38260082", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38440016() As String
            Get
                Return ResourceManager.GetString("DE38440016", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38450000() As String
            Get
                Return ResourceManager.GetString("DE38450000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38452490() As String
            Get
                Return ResourceManager.GetString("DE38452490", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38462135() As String
            Get
                Return ResourceManager.GetString("DE38462135", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38470024() As String
            Get
                Return ResourceManager.GetString("DE38470024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38470091() As String
            Get
                Return ResourceManager.GetString("DE38470091", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38621500() As String
            Get
                Return ResourceManager.GetString("DE38621500", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38650000() As String
            Get
                Return ResourceManager.GetString("DE38650000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE38651390() As String
            Get
                Return ResourceManager.GetString("DE38651390", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39020000() As String
            Get
                Return ResourceManager.GetString("DE39020000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39040013() As String
            Get
                Return ResourceManager.GetString("DE39040013", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39050000() As String
            Get
                Return ResourceManager.GetString("DE39050000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39060180() As String
            Get
                Return ResourceManager.GetString("DE39060180", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39061981() As String
            Get
                Return ResourceManager.GetString("DE39061981", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39070020() As String
            Get
                Return ResourceManager.GetString("DE39070020", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39070024() As String
            Get
                Return ResourceManager.GetString("DE39070024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39070210() As String
            Get
                Return ResourceManager.GetString("DE39070210", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39070224() As String
            Get
                Return ResourceManager.GetString("DE39070224", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39080005() As String
            Get
                Return ResourceManager.GetString("DE39080005", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39080098() As String
            Get
                Return ResourceManager.GetString("DE39080098", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39080099() As String
            Get
                Return ResourceManager.GetString("DE39080099", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39160191() As String
            Get
                Return ResourceManager.GetString("DE39160191", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39161490() As String
            Get
                Return ResourceManager.GetString("DE39161490", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39162980() As String
            Get
                Return ResourceManager.GetString("DE39162980", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39362254() As String
            Get
                Return ResourceManager.GetString("DE39362254", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39540052() As String
            Get
                Return ResourceManager.GetString("DE39540052", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39550110() As String
            Get
                Return ResourceManager.GetString("DE39550110", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39560201() As String
            Get
                Return ResourceManager.GetString("DE39560201", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39570024() As String
            Get
                Return ResourceManager.GetString("DE39570024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39570061() As String
            Get
                Return ResourceManager.GetString("DE39570061", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE39580041() As String
            Get
                Return ResourceManager.GetString("DE39580041", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40022000() As String
            Get
                Return ResourceManager.GetString("DE40022000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40030000() As String
            Get
                Return ResourceManager.GetString("DE40030000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40040028() As String
            Get
                Return ResourceManager.GetString("DE40040028", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40050000() As String
            Get
                Return ResourceManager.GetString("DE40050000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40050150() As String
            Get
                Return ResourceManager.GetString("DE40050150", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40055555() As String
            Get
                Return ResourceManager.GetString("DE40055555", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40060000() As String
            Get
                Return ResourceManager.GetString("DE40060000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40060265() As String
            Get
                Return ResourceManager.GetString("DE40060265", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40060300() As String
            Get
                Return ResourceManager.GetString("DE40060300", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40060560() As String
            Get
                Return ResourceManager.GetString("DE40060560", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40061238() As String
            Get
                Return ResourceManager.GetString("DE40061238", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069226() As String
            Get
                Return ResourceManager.GetString("DE40069226", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069266() As String
            Get
                Return ResourceManager.GetString("DE40069266", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069283() As String
            Get
                Return ResourceManager.GetString("DE40069283", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069348() As String
            Get
                Return ResourceManager.GetString("DE40069348", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069362() As String
            Get
                Return ResourceManager.GetString("DE40069362", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069363() As String
            Get
                Return ResourceManager.GetString("DE40069363", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069371() As String
            Get
                Return ResourceManager.GetString("DE40069371", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069408() As String
            Get
                Return ResourceManager.GetString("DE40069408", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069477() As String
            Get
                Return ResourceManager.GetString("DE40069477", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069546() As String
            Get
                Return ResourceManager.GetString("DE40069546", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069600() As String
            Get
                Return ResourceManager.GetString("DE40069600", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069601() As String
            Get
                Return ResourceManager.GetString("DE40069601", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069606() As String
            Get
                Return ResourceManager.GetString("DE40069606", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069622() As String
            Get
                Return ResourceManager.GetString("DE40069622", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069709() As String
            Get
                Return ResourceManager.GetString("DE40069709", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40069716() As String
            Get
                Return ResourceManager.GetString("DE40069716", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40070024() As String
            Get
                Return ResourceManager.GetString("DE40070024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40070080() As String
            Get
                Return ResourceManager.GetString("DE40070080", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40070211() As String
            Get
                Return ResourceManager.GetString("DE40070211", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40070224() As String
            Get
                Return ResourceManager.GetString("DE40070224", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40080040() As String
            Get
                Return ResourceManager.GetString("DE40080040", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40080085() As String
            Get
                Return ResourceManager.GetString("DE40080085", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40090900() As String
            Get
                Return ResourceManager.GetString("DE40090900", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40150001() As String
            Get
                Return ResourceManager.GetString("DE40150001", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40153768() As String
            Get
                Return ResourceManager.GetString("DE40153768", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40154006() As String
            Get
                Return ResourceManager.GetString("DE40154006", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40154476() As String
            Get
                Return ResourceManager.GetString("DE40154476", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40154530() As String
            Get
                Return ResourceManager.GetString("DE40154530", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40154702() As String
            Get
                Return ResourceManager.GetString("DE40154702", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40160050() As String
            Get
                Return ResourceManager.GetString("DE40160050", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40163720() As String
            Get
                Return ResourceManager.GetString("DE40163720", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40164024() As String
            Get
                Return ResourceManager.GetString("DE40164024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40164256() As String
            Get
                Return ResourceManager.GetString("DE40164256", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40164352() As String
            Get
                Return ResourceManager.GetString("DE40164352", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40164528() As String
            Get
                Return ResourceManager.GetString("DE40164528", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40164618() As String
            Get
                Return ResourceManager.GetString("DE40164618", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40164901() As String
            Get
                Return ResourceManager.GetString("DE40164901", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40165366() As String
            Get
                Return ResourceManager.GetString("DE40165366", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40166439() As String
            Get
                Return ResourceManager.GetString("DE40166439", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40166800() As String
            Get
                Return ResourceManager.GetString("DE40166800", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40340030() As String
            Get
                Return ResourceManager.GetString("DE40340030", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40350005() As String
            Get
                Return ResourceManager.GetString("DE40350005", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40351060() As String
            Get
                Return ResourceManager.GetString("DE40351060", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40351220() As String
            Get
                Return ResourceManager.GetString("DE40351220", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40361627() As String
            Get
                Return ResourceManager.GetString("DE40361627", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40361906() As String
            Get
                Return ResourceManager.GetString("DE40361906", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40363433() As String
            Get
                Return ResourceManager.GetString("DE40363433", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40370024() As String
            Get
                Return ResourceManager.GetString("DE40370024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE40370079() As String
            Get
                Return ResourceManager.GetString("DE40370079", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41040018() As String
            Get
                Return ResourceManager.GetString("DE41040018", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41041000() As String
            Get
                Return ResourceManager.GetString("DE41041000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41050095() As String
            Get
                Return ResourceManager.GetString("DE41050095", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41051605() As String
            Get
                Return ResourceManager.GetString("DE41051605", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41051845() As String
            Get
                Return ResourceManager.GetString("DE41051845", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41061011() As String
            Get
                Return ResourceManager.GetString("DE41061011", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41061903() As String
            Get
                Return ResourceManager.GetString("DE41061903", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41062215() As String
            Get
                Return ResourceManager.GetString("DE41062215", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41070024() As String
            Get
                Return ResourceManager.GetString("DE41070024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41070049() As String
            Get
                Return ResourceManager.GetString("DE41070049", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41240048() As String
            Get
                Return ResourceManager.GetString("DE41240048", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41250035() As String
            Get
                Return ResourceManager.GetString("DE41250035", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41260006() As String
            Get
                Return ResourceManager.GetString("DE41260006", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41261324() As String
            Get
                Return ResourceManager.GetString("DE41261324", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41261419() As String
            Get
                Return ResourceManager.GetString("DE41261419", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41262501() As String
            Get
                Return ResourceManager.GetString("DE41262501", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41280043() As String
            Get
                Return ResourceManager.GetString("DE41280043", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DE41440018() As String
            Get
                Return ResourceManager.GetString("DE41440018", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
