Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property DEUTDEBB150() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB150", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB151() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB151", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB152() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB152", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB153() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB153", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB154() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB154", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB155() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB155", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB156() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB156", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB157() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB157", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB158() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB158", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB159() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB159", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB160() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB160", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB161() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB161", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB162() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB162", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB163() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB163", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB164() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB164", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB165() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB165", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB166() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB166", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB167() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB167", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB168() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB168", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB169() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB169", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB170() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB170", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB171() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB171", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB172() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB172", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB173() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB173", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB174() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB174", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB175() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB175", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB176() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB176", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB177() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB177", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB178() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB178", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB179() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB179", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB180() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB180", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB181() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB181", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB182() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB182", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB183() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB183", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB184() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB184", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB185() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB185", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB186() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB186", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB187() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB187", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB188() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB188", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBB189() As String
            Get
                Return ResourceManager.GetString("DEUTDEBB189", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBBP30() As String
            Get
                Return ResourceManager.GetString("DEUTDEBBP30", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBBP31() As String
            Get
                Return ResourceManager.GetString("DEUTDEBBP31", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBBP32() As String
            Get
                Return ResourceManager.GetString("DEUTDEBBP32", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBBP33() As String
            Get
                Return ResourceManager.GetString("DEUTDEBBP33", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBBP35() As String
            Get
                Return ResourceManager.GetString("DEUTDEBBP35", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBBXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEBBXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR131() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR131", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR132() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR132", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR133() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR133", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR134() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR134", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR135() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR135", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR136() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR136", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR137() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR137", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBR138() As String
            Get
                Return ResourceManager.GetString("DEUTDEBR138", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEBRXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEBRXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB101() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB101", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB110() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB110", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB120() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB120", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB121() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB121", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB122() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB122", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB123() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB123", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB124() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB124", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB125() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB125", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB126() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB126", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB127() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB127", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB128() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB128", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB130() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB130", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB131() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB131", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB132() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB132", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB133() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB133", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB134() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB134", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB135() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB135", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB136() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB136", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB137() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB137", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB138() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB138", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB140() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB140", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB141() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB141", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB142() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB142", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB143() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB143", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB144() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB144", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB145() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB145", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB146() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB146", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB147() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB147", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB148() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB148", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB149() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB149", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB150() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB150", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB151() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB151", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB152() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB152", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB153() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB153", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB154() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB154", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB155() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB155", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB156() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB156", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB157() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB157", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB158() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB158", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB159() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB159", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB160() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB160", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB161() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB161", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB162() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB162", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB163() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB163", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB164() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB164", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB165() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB165", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB166() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB166", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB167() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB167", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB168() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB168", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB169() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB169", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB170() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB170", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB171() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB171", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB172() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB172", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB173() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB173", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB174() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB174", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB175() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB175", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB176() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB176", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB177() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB177", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB178() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB178", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB179() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB179", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB180() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB180", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB181() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB181", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB182() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB182", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB183() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB183", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB184() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB184", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB185() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB185", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB186() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB186", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB187() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB187", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB188() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB188", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB189() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB189", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB200() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB200", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB201() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB201", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB202() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB202", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB203() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB203", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB204() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB204", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB205() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB205", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB206() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB206", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB207() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB207", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB209() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB209", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB210() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB210", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB211() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB211", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB212() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB212", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB213() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB213", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB214() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB214", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB215() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB215", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB216() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB216", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB217() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB217", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB219() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB219", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB221() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB221", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB237() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB237", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB240() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB240", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB241() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB241", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB242() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB242", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB243() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB243", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB250() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB250", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB251() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB251", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB252() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB252", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB253() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB253", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB254() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB254", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB255() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB255", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB256() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB256", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB257() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB257", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB258() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB258", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB259() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB259", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB260() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB260", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB261() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB261", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB262() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB262", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB263() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB263", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB264() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB264", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB265() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB265", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB266() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB266", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB267() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB267", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB268() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB268", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB269() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB269", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB270() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB270", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB271() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB271", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB272() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB272", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB273() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB273", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB274() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB274", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB275() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB275", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB276() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB276", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB277() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB277", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB278() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB278", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB279() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB279", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB280() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB280", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB281() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB281", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB282() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB282", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB283() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB283", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB284() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB284", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB285() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB285", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB286() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB286", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB287() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB287", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB288() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB288", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB289() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB289", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB290() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB290", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB291() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB291", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB292() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB292", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB293() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB293", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB294() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB294", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB295() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB295", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB296() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB296", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB297() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB297", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB298() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB298", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB300() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB300", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB301() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB301", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB302() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB302", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB303() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB303", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB304() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB304", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB305() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB305", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB306() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB306", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB307() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB307", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB310() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB310", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB314() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB314", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB315() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB315", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB316() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB316", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB317() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB317", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB318() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB318", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB319() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB319", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB320() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB320", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB321() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB321", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB322() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB322", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB323() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB323", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB324() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB324", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB325() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB325", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB326() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB326", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB327() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB327", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB328() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB328", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB329() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB329", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB330() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB330", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEUTDEDB331() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB331", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
