Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Partial Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("norteRex.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _FileDate() As String
            Get
                Return ResourceManager.GetString("_FileDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AABSDE31XXX() As String
            Get
                Return ResourceManager.GetString("AABSDE31XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AACSDE33XXX() As String
            Get
                Return ResourceManager.GetString("AACSDE33XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W100() As String
            Get
                Return ResourceManager.GetString("AARBDE5W100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W200() As String
            Get
                Return ResourceManager.GetString("AARBDE5W200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W250() As String
            Get
                Return ResourceManager.GetString("AARBDE5W250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W360() As String
            Get
                Return ResourceManager.GetString("AARBDE5W360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W500() As String
            Get
                Return ResourceManager.GetString("AARBDE5W500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W550() As String
            Get
                Return ResourceManager.GetString("AARBDE5W550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W600() As String
            Get
                Return ResourceManager.GetString("AARBDE5W600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W700() As String
            Get
                Return ResourceManager.GetString("AARBDE5W700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5W860() As String
            Get
                Return ResourceManager.GetString("AARBDE5W860", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5WCLE() As String
            Get
                Return ResourceManager.GetString("AARBDE5WCLE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5WDOM() As String
            Get
                Return ResourceManager.GetString("AARBDE5WDOM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AARBDE5WXXX() As String
            Get
                Return ResourceManager.GetString("AARBDE5WXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ABCADEFFXXX() As String
            Get
                Return ResourceManager.GetString("ABCADEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ABGRDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ABGRDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ABKBDEB1XXX() As String
            Get
                Return ResourceManager.GetString("ABKBDEB1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ABOCDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ABOCDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ADYBDEB2XXX() As String
            Get
                Return ResourceManager.GetString("ADYBDEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AFOPDEB2XXX() As String
            Get
                Return ResourceManager.GetString("AFOPDEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AGBMDEMMXXX() As String
            Get
                Return ResourceManager.GetString("AGBMDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AKBADES1XXX() As String
            Get
                Return ResourceManager.GetString("AKBADES1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AKBKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("AKBKDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AKFBDE31XXX() As String
            Get
                Return ResourceManager.GetString("AKFBDE31XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ALTEDEFAXXX() As String
            Get
                Return ResourceManager.GetString("ALTEDEFAXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ANHODE77XXX() As String
            Get
                Return ResourceManager.GetString("ANHODE77XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ANHODE7AXXX() As String
            Get
                Return ResourceManager.GetString("ANHODE7AXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ARABDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ARABDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AUDFDE21XXX() As String
            Get
                Return ResourceManager.GetString("AUDFDE21XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AUGSDE77XXX() As String
            Get
                Return ResourceManager.GetString("AUGSDE77XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AUSKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("AUSKDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AXABDE31XXX() As String
            Get
                Return ResourceManager.GetString("AXABDE31XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BAERDEF1XXX() As String
            Get
                Return ResourceManager.GetString("BAERDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BARCDEFFXXX() As String
            Get
                Return ResourceManager.GetString("BARCDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BARCDEHAXXX() As String
            Get
                Return ResourceManager.GetString("BARCDEHAXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BBKRDE6BXXX() As String
            Get
                Return ResourceManager.GetString("BBKRDE6BXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BBSPDE6KXXX() As String
            Get
                Return ResourceManager.GetString("BBSPDE6KXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BCDMDEF1XXX() As String
            Get
                Return ResourceManager.GetString("BCDMDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BCITDEFFMUC() As String
            Get
                Return ResourceManager.GetString("BCITDEFFMUC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BCITDEFFXXX() As String
            Get
                Return ResourceManager.GetString("BCITDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BCLSDE21XXX() As String
            Get
                Return ResourceManager.GetString("BCLSDE21XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BCMADEFFXXX() As String
            Get
                Return ResourceManager.GetString("BCMADEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BDWBDEMMXXX() As String
            Get
                Return ResourceManager.GetString("BDWBDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BEGODEHHXXX() As String
            Get
                Return ResourceManager.GetString("BEGODEHHXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BELADEBEXXX() As String
            Get
                Return ResourceManager.GetString("BELADEBEXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BEVODEBBXXX() As String
            Get
                Return ResourceManager.GetString("BEVODEBBXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33BER() As String
            Get
                Return ResourceManager.GetString("BFSWDE33BER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33DRE() As String
            Get
                Return ResourceManager.GetString("BFSWDE33DRE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33HAN() As String
            Get
                Return ResourceManager.GetString("BFSWDE33HAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33KRL() As String
            Get
                Return ResourceManager.GetString("BFSWDE33KRL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33LPZ() As String
            Get
                Return ResourceManager.GetString("BFSWDE33LPZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33MAG() As String
            Get
                Return ResourceManager.GetString("BFSWDE33MAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33MNZ() As String
            Get
                Return ResourceManager.GetString("BFSWDE33MNZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33MUE() As String
            Get
                Return ResourceManager.GetString("BFSWDE33MUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33STG() As String
            Get
                Return ResourceManager.GetString("BFSWDE33STG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFSWDE33XXX() As String
            Get
                Return ResourceManager.GetString("BFSWDE33XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BFWODE71XXX() As String
            Get
                Return ResourceManager.GetString("BFWODE71XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHBADES1XXX() As String
            Get
                Return ResourceManager.GetString("BHBADES1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF100() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF200() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF250() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF300() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF500() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF510() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF550() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF600() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHFBDEFF700() As String
            Get
                Return ResourceManager.GetString("BHFBDEFF700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHLSDEM1XXX() As String
            Get
                Return ResourceManager.GetString("BHLSDEM1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHWBDE2HXXX() As String
            Get
                Return ResourceManager.GetString("BHWBDE2HXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BHYPDEB2XXX() As String
            Get
                Return ResourceManager.GetString("BHYPDEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BILADE55XXX() As String
            Get
                Return ResourceManager.GetString("BILADE55XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BIWBDE33303() As String
            Get
                Return ResourceManager.GetString("BIWBDE33303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BIWBDE33760() As String
            Get
                Return ResourceManager.GetString("BIWBDE33760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BIWBDE33XXX() As String
            Get
                Return ResourceManager.GetString("BIWBDE33XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BKCHDEFFHMB() As String
            Get
                Return ResourceManager.GetString("BKCHDEFFHMB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BKCHDEFFXXX() As String
            Get
                Return ResourceManager.GetString("BKCHDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BKMADE61XXX() As String
            Get
                Return ResourceManager.GetString("BKMADE61XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BKMZDE51XXX() As String
            Get
                Return ResourceManager.GetString("BKMZDE51XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BMPBDEF2XXX() As String
            Get
                Return ResourceManager.GetString("BMPBDEF2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BMWBDEMUXXX() As String
            Get
                Return ResourceManager.GetString("BMWBDEMUXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BNPADEFFXXX() As String
            Get
                Return ResourceManager.GetString("BNPADEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BNYMDEF1XXX() As String
            Get
                Return ResourceManager.GetString("BNYMDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOFADEFFXXX() As String
            Get
                Return ResourceManager.GetString("BOFADEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOFADEFXVAM() As String
            Get
                Return ResourceManager.GetString("BOFADEFXVAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOFADEFXXXX() As String
            Get
                Return ResourceManager.GetString("BOFADEFXXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOFSDEB1XXX() As String
            Get
                Return ResourceManager.GetString("BOFSDEB1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOFSDEF1XXX() As String
            Get
                Return ResourceManager.GetString("BOFSDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOTKDEDXXXX() As String
            Get
                Return ResourceManager.GetString("BOTKDEDXXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOTKDEH1XXX() As String
            Get
                Return ResourceManager.GetString("BOTKDEH1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOURDEFFXXX() As String
            Get
                Return ResourceManager.GetString("BOURDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BPKODEFFXXX() As String
            Get
                Return ResourceManager.GetString("BPKODEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BPNDDE52XXX() As String
            Get
                Return ResourceManager.GetString("BPNDDE52XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRASDEFFXXX() As String
            Get
                Return ResourceManager.GetString("BRASDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21ANO() As String
            Get
                Return ResourceManager.GetString("BRLADE21ANO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21BRK() As String
            Get
                Return ResourceManager.GetString("BRLADE21BRK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21BRS() As String
            Get
                Return ResourceManager.GetString("BRLADE21BRS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21CUX() As String
            Get
                Return ResourceManager.GetString("BRLADE21CUX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21DHZ() As String
            Get
                Return ResourceManager.GetString("BRLADE21DHZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21EMD() As String
            Get
                Return ResourceManager.GetString("BRLADE21EMD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21LER() As String
            Get
                Return ResourceManager.GetString("BRLADE21LER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21OHZ() As String
            Get
                Return ResourceManager.GetString("BRLADE21OHZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21ROB() As String
            Get
                Return ResourceManager.GetString("BRLADE21ROB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21SHL() As String
            Get
                Return ResourceManager.GetString("BRLADE21SHL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21SYK() As String
            Get
                Return ResourceManager.GetString("BRLADE21SYK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21VER() As String
            Get
                Return ResourceManager.GetString("BRLADE21VER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21WHV() As String
            Get
                Return ResourceManager.GetString("BRLADE21WHV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE21WTM() As String
            Get
                Return ResourceManager.GetString("BRLADE21WTM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE22OLD() As String
            Get
                Return ResourceManager.GetString("BRLADE22OLD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRLADE22XXX() As String
            Get
                Return ResourceManager.GetString("BRLADE22XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BRUSDE66XXX() As String
            Get
                Return ResourceManager.GetString("BRUSDE66XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BSCHDEFFXXX() As String
            Get
                Return ResourceManager.GetString("BSCHDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BSHADE71XXX() As String
            Get
                Return ResourceManager.GetString("BSHADE71XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BSHHDE61XXX() As String
            Get
                Return ResourceManager.GetString("BSHHDE61XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BSUIDEFFXXX() As String
            Get
                Return ResourceManager.GetString("BSUIDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BSWLDE61XXX() As String
            Get
                Return ResourceManager.GetString("BSWLDE61XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BTVADE61XXX() As String
            Get
                Return ResourceManager.GetString("BTVADE61XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BUNQDE82XXX() As String
            Get
                Return ResourceManager.GetString("BUNQDE82XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BVDHDEMMXXX() As String
            Get
                Return ResourceManager.GetString("BVDHDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1001() As String
            Get
                Return ResourceManager.GetString("BYLADEM1001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ABG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ABG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1AIC() As String
            Get
                Return ResourceManager.GetString("BYLADEM1AIC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ALG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ALG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ANS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ANS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1AOE() As String
            Get
                Return ResourceManager.GetString("BYLADEM1AOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ASA() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ASA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1AUG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1AUG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1BGL() As String
            Get
                Return ResourceManager.GetString("BYLADEM1BGL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1CHM() As String
            Get
                Return ResourceManager.GetString("BYLADEM1CHM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1COB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1COB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1DAH() As String
            Get
                Return ResourceManager.GetString("BYLADEM1DAH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1DEG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1DEG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1DKB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1DKB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1DLG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1DLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1DON() As String
            Get
                Return ResourceManager.GetString("BYLADEM1DON", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1EGF() As String
            Get
                Return ResourceManager.GetString("BYLADEM1EGF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1EIS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1EIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ERD() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ERD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ERH() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ERH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ESB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ESB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1FFB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1FFB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1FIG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1FIG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1FOR() As String
            Get
                Return ResourceManager.GetString("BYLADEM1FOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1FRG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1FRG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1FSI() As String
            Get
                Return ResourceManager.GetString("BYLADEM1FSI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1GAP() As String
            Get
                Return ResourceManager.GetString("BYLADEM1GAP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1GUN() As String
            Get
                Return ResourceManager.GetString("BYLADEM1GUN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1GZK() As String
            Get
                Return ResourceManager.GetString("BYLADEM1GZK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1HAS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1HAS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1HOF() As String
            Get
                Return ResourceManager.GetString("BYLADEM1HOF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1HOS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1HOS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ING() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ING", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1KEH() As String
            Get
                Return ResourceManager.GetString("BYLADEM1KEH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1KFB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1KFB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1KIS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1KIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1KMS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1KMS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1KSW() As String
            Get
                Return ResourceManager.GetString("BYLADEM1KSW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1KUB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1KUB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1LAH() As String
            Get
                Return ResourceManager.GetString("BYLADEM1LAH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1LLD() As String
            Get
                Return ResourceManager.GetString("BYLADEM1LLD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1MDF() As String
            Get
                Return ResourceManager.GetString("BYLADEM1MDF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1MIB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1MIB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1MIL() As String
            Get
                Return ResourceManager.GetString("BYLADEM1MIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1MLM() As String
            Get
                Return ResourceManager.GetString("BYLADEM1MLM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1MSB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1MSB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1NEA() As String
            Get
                Return ResourceManager.GetString("BYLADEM1NEA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1NEB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1NEB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1NES() As String
            Get
                Return ResourceManager.GetString("BYLADEM1NES", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1NLG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1NLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1NMA() As String
            Get
                Return ResourceManager.GetString("BYLADEM1NMA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1NUL() As String
            Get
                Return ResourceManager.GetString("BYLADEM1NUL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1PAF() As String
            Get
                Return ResourceManager.GetString("BYLADEM1PAF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1PAS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1PAS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1RBG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1RBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1REG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1REG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ROS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ROS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1ROT() As String
            Get
                Return ResourceManager.GetString("BYLADEM1ROT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SAD() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SAD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SBT() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SBT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SFU() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SFU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SKB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SKB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SOG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SOG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SRG() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SRG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SRS() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SRS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SSH() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SSH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SSW() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SSW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1SWU() As String
            Get
                Return ResourceManager.GetString("BYLADEM1SWU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1TST() As String
            Get
                Return ResourceManager.GetString("BYLADEM1TST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1WEN() As String
            Get
                Return ResourceManager.GetString("BYLADEM1WEN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1WHM() As String
            Get
                Return ResourceManager.GetString("BYLADEM1WHM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1WOR() As String
            Get
                Return ResourceManager.GetString("BYLADEM1WOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEM1WSB() As String
            Get
                Return ResourceManager.GetString("BYLADEM1WSB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BYLADEMMXXX() As String
            Get
                Return ResourceManager.GetString("BYLADEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CAIXDEFFXXX() As String
            Get
                Return ResourceManager.GetString("CAIXDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CARDDEFFXXX() As String
            Get
                Return ResourceManager.GetString("CARDDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CBSRDE71XXX() As String
            Get
                Return ResourceManager.GetString("CBSRDE71XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHASDEFXVR1() As String
            Get
                Return ResourceManager.GetString("CHASDEFXVR1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHASDEFXXXX() As String
            Get
                Return ResourceManager.GetString("CHASDEFXXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHDBDEHHXXX() As String
            Get
                Return ResourceManager.GetString("CHDBDEHHXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHEKDE81GLA() As String
            Get
                Return ResourceManager.GetString("CHEKDE81GLA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHEKDE81HOT() As String
            Get
                Return ResourceManager.GetString("CHEKDE81HOT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHEKDE81LIM() As String
            Get
                Return ResourceManager.GetString("CHEKDE81LIM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHEKDE81LTS() As String
            Get
                Return ResourceManager.GetString("CHEKDE81LTS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHEKDE81MRN() As String
            Get
                Return ResourceManager.GetString("CHEKDE81MRN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CHEKDE81XXX() As String
            Get
                Return ResourceManager.GetString("CHEKDE81XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CITIDEFFXXX() As String
            Get
                Return ResourceManager.GetString("CITIDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CKVHDE21XXX() As String
            Get
                Return ResourceManager.GetString("CKVHDE21XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CLABDEM1XXX() As String
            Get
                Return ResourceManager.GetString("CLABDEM1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CMCIDEDDXXX() As String
            Get
                Return ResourceManager.GetString("CMCIDEDDXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CMCIDEF1XXX() As String
            Get
                Return ResourceManager.GetString("CMCIDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEBB120() As String
            Get
                Return ResourceManager.GetString("COBADEBB120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEBBXXX() As String
            Get
                Return ResourceManager.GetString("COBADEBBXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEDDXXX() As String
            Get
                Return ResourceManager.GetString("COBADEDDXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEDHXXX() As String
            Get
                Return ResourceManager.GetString("COBADEDHXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEF1BRS() As String
            Get
                Return ResourceManager.GetString("COBADEF1BRS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEFFAMS() As String
            Get
                Return ResourceManager.GetString("COBADEFFAMS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEFFBRU() As String
            Get
                Return ResourceManager.GetString("COBADEFFBRU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COBADEFFHBG() As String
            Get
                Return ResourceManager.GetString("COBADEFFHBG", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
