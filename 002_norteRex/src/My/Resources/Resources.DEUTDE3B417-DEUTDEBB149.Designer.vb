Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property DEUTDE3B417() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B417", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B418() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B418", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B428() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B428", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B429() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B429", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B440() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B440", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B441() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B441", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B442() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B442", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B443() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B443", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B450() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B450", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B451() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B451", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B452() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B452", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B453() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B453", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B472() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B472", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B473() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B473", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B474() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B474", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B475() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B475", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B476() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B476", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B477() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B477", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B478() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B478", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B480() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B480", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B481() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B481", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B483() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B483", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B484() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B484", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B486() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B486", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B487() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B487", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B489() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B489", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B490() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B490", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B491() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B491", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B492() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B492", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B493() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B493", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B494() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B494", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3B495() As String
            Get
                Return ResourceManager.GetString("DEUTDE3B495", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3BP04() As String
            Get
                Return ResourceManager.GetString("DEUTDE3BP04", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3BP10() As String
            Get
                Return ResourceManager.GetString("DEUTDE3BP10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE3BXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE3BXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M550() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M550", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M551() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M551", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M552() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M552", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M555() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M555", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M560() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M560", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M562() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M562", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M570() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M570", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M571() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M571", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M572() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M572", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M573() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M573", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M574() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M574", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M575() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M575", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M576() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M576", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M577() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M577", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M578() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M578", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M579() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M579", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M585() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M585", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M586() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M586", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M587() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M587", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M588() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M588", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M589() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M589", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5M590() As String
            Get
                Return ResourceManager.GetString("DEUTDE5M590", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5MP28() As String
            Get
                Return ResourceManager.GetString("DEUTDE5MP28", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5MP29() As String
            Get
                Return ResourceManager.GetString("DEUTDE5MP29", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5MXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE5MXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE5XXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE5XXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F642() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F642", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F644() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F644", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F664() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F664", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F665() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F665", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F666() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F666", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F667() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F667", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F678() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F678", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F679() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F679", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F681() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F681", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F682() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F682", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F683() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F683", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F684() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F684", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F685() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F685", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F686() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F686", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F687() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F687", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F688() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F688", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F689() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F689", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F690() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F690", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F691() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F691", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F692() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F692", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F693() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F693", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F694() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F694", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F696() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F696", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F697() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F697", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F698() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F698", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6F699() As String
            Get
                Return ResourceManager.GetString("DEUTDE6F699", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6FP11() As String
            Get
                Return ResourceManager.GetString("DEUTDE6FP11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE6FXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE6FXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C870() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C870", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C871() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C871", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C872() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C872", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C873() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C873", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C874() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C874", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C875() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C875", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C876() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C876", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C877() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C877", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C878() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C878", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C879() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C879", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C880() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C880", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C881() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C881", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C882() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C882", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C883() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C883", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C884() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C884", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C885() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C885", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C886() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C886", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C887() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C887", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C888() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C888", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C889() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C889", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C890() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C890", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C891() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C891", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C892() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C892", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C893() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C893", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C894() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C894", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C895() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C895", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C896() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C896", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C897() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C897", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C898() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C898", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C899() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C899", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C900() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C900", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C901() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C901", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C902() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C902", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C903() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C903", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C905() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C905", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C906() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C906", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C907() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C907", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C908() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C908", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C909() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C909", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8C910() As String
            Get
                Return ResourceManager.GetString("DEUTDE8C910", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8CP36() As String
            Get
                Return ResourceManager.GetString("DEUTDE8CP36", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8CXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE8CXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E820() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E820", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E822() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E822", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E823() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E823", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E824() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E824", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E825() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E825", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E826() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E826", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E827() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E827", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E828() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E828", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E829() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E829", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E830() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E830", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E831() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E831", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E832() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E832", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E833() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E833", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E835() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E835", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E836() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E836", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E840() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E840", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E841() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E841", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E842() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E842", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E843() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E843", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E844() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E844", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E845() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E845", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E846() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E846", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E847() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E847", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E848() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E848", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E849() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E849", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E850() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E850", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8E851() As String
            Get
                Return ResourceManager.GetString("DEUTDE8E851", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8EP20() As String
            Get
                Return ResourceManager.GetString("DEUTDE8EP20", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8EXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE8EXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L860() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L860", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L861() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L861", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L862() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L862", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L863() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L863", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L864() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L864", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L865() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L865", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L866() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L866", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L867() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L867", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L868() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L868", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L869() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L869", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L870() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L870", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L871() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L871", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L872() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L872", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L873() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L873", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L874() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L874", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L875() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L875", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L877() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L877", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L878() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L878", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L879() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L879", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L880() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L880", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L881() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L881", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L882() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L882", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L883() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L883", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L884() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L884", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L885() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L885", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L887() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L887", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8L888() As String
            Get
                Return ResourceManager.GetString("DEUTDE8L888", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8LP37() As String
            Get
                Return ResourceManager.GetString("DEUTDE8LP37", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8LXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE8LXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M811() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M811", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M812() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M812", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M814() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M814", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M815() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M815", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M816() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M816", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M817() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M817", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M818() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M818", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M819() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M819", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M820() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M820", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M821() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M821", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M822() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M822", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M823() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M823", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8M825() As String
            Get
                Return ResourceManager.GetString("DEUTDE8M825", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDE8MXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDE8MXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB101() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB101", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB120() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB120", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB121() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB121", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB122() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB122", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB123() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB123", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB124() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB124", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB125() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB125", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB126() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB126", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB127() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB127", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB130() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB130", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB131() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB131", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB132() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB132", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB140() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB140", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB141() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB141", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB142() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB142", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB143() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB143", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB144() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB144", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB145() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB145", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB146() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB146", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB147() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB147", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB148() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB148", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB149() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB149", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
