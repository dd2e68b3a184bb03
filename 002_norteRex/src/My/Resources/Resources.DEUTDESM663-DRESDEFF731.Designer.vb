Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM663 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM663() As String
            Get
                Return ResourceManager.GetString("DEUTDESM663", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM664 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM664() As String
            Get
                Return ResourceManager.GetString("DEUTDESM664", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM665 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM665() As String
            Get
                Return ResourceManager.GetString("DEUTDESM665", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM666 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM666() As String
            Get
                Return ResourceManager.GetString("DEUTDESM666", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM667 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM667() As String
            Get
                Return ResourceManager.GetString("DEUTDESM667", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM669 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM669() As String
            Get
                Return ResourceManager.GetString("DEUTDESM669", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM670 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM670() As String
            Get
                Return ResourceManager.GetString("DEUTDESM670", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM671 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM671() As String
            Get
                Return ResourceManager.GetString("DEUTDESM671", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM672 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM672() As String
            Get
                Return ResourceManager.GetString("DEUTDESM672", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM673 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM673() As String
            Get
                Return ResourceManager.GetString("DEUTDESM673", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM674 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM674() As String
            Get
                Return ResourceManager.GetString("DEUTDESM674", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM675 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM675() As String
            Get
                Return ResourceManager.GetString("DEUTDESM675", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM676 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM676() As String
            Get
                Return ResourceManager.GetString("DEUTDESM676", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM677 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM677() As String
            Get
                Return ResourceManager.GetString("DEUTDESM677", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESM678 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESM678() As String
            Get
                Return ResourceManager.GetString("DEUTDESM678", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESMP12 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESMP12() As String
            Get
                Return ResourceManager.GetString("DEUTDESMP12", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESMXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESMXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDESMXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS602 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS602() As String
            Get
                Return ResourceManager.GetString("DEUTDESS602", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS603 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS603() As String
            Get
                Return ResourceManager.GetString("DEUTDESS603", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS604 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS604() As String
            Get
                Return ResourceManager.GetString("DEUTDESS604", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS605 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS605() As String
            Get
                Return ResourceManager.GetString("DEUTDESS605", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS606 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS606() As String
            Get
                Return ResourceManager.GetString("DEUTDESS606", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS608 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS608() As String
            Get
                Return ResourceManager.GetString("DEUTDESS608", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS609 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS609() As String
            Get
                Return ResourceManager.GetString("DEUTDESS609", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS610 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS610() As String
            Get
                Return ResourceManager.GetString("DEUTDESS610", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS611 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS611() As String
            Get
                Return ResourceManager.GetString("DEUTDESS611", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS612 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS612() As String
            Get
                Return ResourceManager.GetString("DEUTDESS612", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS613 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS613() As String
            Get
                Return ResourceManager.GetString("DEUTDESS613", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS614 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS614() As String
            Get
                Return ResourceManager.GetString("DEUTDESS614", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS615 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS615() As String
            Get
                Return ResourceManager.GetString("DEUTDESS615", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS616 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS616() As String
            Get
                Return ResourceManager.GetString("DEUTDESS616", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS617 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS617() As String
            Get
                Return ResourceManager.GetString("DEUTDESS617", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS618 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS618() As String
            Get
                Return ResourceManager.GetString("DEUTDESS618", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS619 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS619() As String
            Get
                Return ResourceManager.GetString("DEUTDESS619", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS620 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS620() As String
            Get
                Return ResourceManager.GetString("DEUTDESS620", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS621 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS621() As String
            Get
                Return ResourceManager.GetString("DEUTDESS621", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS622 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS622() As String
            Get
                Return ResourceManager.GetString("DEUTDESS622", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS623 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS623() As String
            Get
                Return ResourceManager.GetString("DEUTDESS623", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS624 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS624() As String
            Get
                Return ResourceManager.GetString("DEUTDESS624", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS626 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS626() As String
            Get
                Return ResourceManager.GetString("DEUTDESS626", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS627 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS627() As String
            Get
                Return ResourceManager.GetString("DEUTDESS627", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS628 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS628() As String
            Get
                Return ResourceManager.GetString("DEUTDESS628", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS629 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS629() As String
            Get
                Return ResourceManager.GetString("DEUTDESS629", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS630 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS630() As String
            Get
                Return ResourceManager.GetString("DEUTDESS630", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS631 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS631() As String
            Get
                Return ResourceManager.GetString("DEUTDESS631", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS632 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS632() As String
            Get
                Return ResourceManager.GetString("DEUTDESS632", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS633 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS633() As String
            Get
                Return ResourceManager.GetString("DEUTDESS633", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS635 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS635() As String
            Get
                Return ResourceManager.GetString("DEUTDESS635", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS637 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS637() As String
            Get
                Return ResourceManager.GetString("DEUTDESS637", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS638 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS638() As String
            Get
                Return ResourceManager.GetString("DEUTDESS638", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS639 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS639() As String
            Get
                Return ResourceManager.GetString("DEUTDESS639", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS640 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS640() As String
            Get
                Return ResourceManager.GetString("DEUTDESS640", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS641 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS641() As String
            Get
                Return ResourceManager.GetString("DEUTDESS641", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS642 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS642() As String
            Get
                Return ResourceManager.GetString("DEUTDESS642", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS643 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS643() As String
            Get
                Return ResourceManager.GetString("DEUTDESS643", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS644 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS644() As String
            Get
                Return ResourceManager.GetString("DEUTDESS644", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS645 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS645() As String
            Get
                Return ResourceManager.GetString("DEUTDESS645", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS646 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS646() As String
            Get
                Return ResourceManager.GetString("DEUTDESS646", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS647 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS647() As String
            Get
                Return ResourceManager.GetString("DEUTDESS647", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS648 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS648() As String
            Get
                Return ResourceManager.GetString("DEUTDESS648", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS649 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS649() As String
            Get
                Return ResourceManager.GetString("DEUTDESS649", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS650 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS650() As String
            Get
                Return ResourceManager.GetString("DEUTDESS650", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS651 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS651() As String
            Get
                Return ResourceManager.GetString("DEUTDESS651", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS652 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS652() As String
            Get
                Return ResourceManager.GetString("DEUTDESS652", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS653 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS653() As String
            Get
                Return ResourceManager.GetString("DEUTDESS653", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS654 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS654() As String
            Get
                Return ResourceManager.GetString("DEUTDESS654", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS655 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS655() As String
            Get
                Return ResourceManager.GetString("DEUTDESS655", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS657 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS657() As String
            Get
                Return ResourceManager.GetString("DEUTDESS657", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS658 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS658() As String
            Get
                Return ResourceManager.GetString("DEUTDESS658", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESS659 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESS659() As String
            Get
                Return ResourceManager.GetString("DEUTDESS659", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESSP13 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESSP13() As String
            Get
                Return ResourceManager.GetString("DEUTDESSP13", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESSP14 ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESSP14() As String
            Get
                Return ResourceManager.GetString("DEUTDESSP14", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DEUTDESSXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DEUTDESSXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDESSXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGHYDEH1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DGHYDEH1XXX() As String
            Get
                Return ResourceManager.GetString("DGHYDEH1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MALT ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MALT() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MALT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MBRA ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MBRA() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MBRA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MBUR ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MBUR() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MBUR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MBVW ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MBVW() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MBVW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MDEL ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MDEL() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MDEL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MDRI ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MDRI() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MDRI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MDTM ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MDTM() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MDTM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MEPW ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MEPW() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MEPW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MHBM ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MHBM() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MHBM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MHOV ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MHOV() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MHOV", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MHOX ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MHOX() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MHOX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MLAG ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MLAG() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MLAG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MLEM ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MLEM() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MLEM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MLIP ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MLIP() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MLIP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MMND ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MMND() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MMND", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MOER ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MOER() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MOER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MSAL ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MSAL() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MSAL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MSTE ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MSTE() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MSTE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MWAR ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MWAR() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MWAR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGPBDE3MXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DGPBDE3MXXX() As String
            Get
                Return ResourceManager.GetString("DGPBDE3MXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGZFDEFFBER ähnelt.
        '''</summary>
        Friend ReadOnly Property DGZFDEFFBER() As String
            Get
                Return ResourceManager.GetString("DGZFDEFFBER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DGZFDEFFXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DGZFDEFFXXX() As String
            Get
                Return ResourceManager.GetString("DGZFDEFFXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DHBNDEDDXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DHBNDEDDXXX() As String
            Get
                Return ResourceManager.GetString("DHBNDEDDXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DLFGDE51XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DLFGDE51XXX() As String
            Get
                Return ResourceManager.GetString("DLFGDE51XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DLGHDEB1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DLGHDEB1XXX() As String
            Get
                Return ResourceManager.GetString("DLGHDEB1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DNBADEHXXXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DNBADEHXXXX() As String
            Get
                Return ResourceManager.GetString("DNBADEHXXXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DOBADEF1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DOBADEF1XXX() As String
            Get
                Return ResourceManager.GetString("DOBADEF1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DORTDE33XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DORTDE33XXX() As String
            Get
                Return ResourceManager.GetString("DORTDE33XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRBKDEH1XXX ähnelt.
        '''</summary>
        Friend ReadOnly Property DRBKDEH1XXX() As String
            Get
                Return ResourceManager.GetString("DRBKDEH1XXX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF100 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF100() As String
            Get
                Return ResourceManager.GetString("DRESDEFF100", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF112 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF112() As String
            Get
                Return ResourceManager.GetString("DRESDEFF112", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF114 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF114() As String
            Get
                Return ResourceManager.GetString("DRESDEFF114", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF120 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF120() As String
            Get
                Return ResourceManager.GetString("DRESDEFF120", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF130 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF130() As String
            Get
                Return ResourceManager.GetString("DRESDEFF130", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF140 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF140() As String
            Get
                Return ResourceManager.GetString("DRESDEFF140", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF150 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF150() As String
            Get
                Return ResourceManager.GetString("DRESDEFF150", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF160 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF160() As String
            Get
                Return ResourceManager.GetString("DRESDEFF160", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF170 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF170() As String
            Get
                Return ResourceManager.GetString("DRESDEFF170", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF180 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF180() As String
            Get
                Return ResourceManager.GetString("DRESDEFF180", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF199 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF199() As String
            Get
                Return ResourceManager.GetString("DRESDEFF199", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF200 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF200() As String
            Get
                Return ResourceManager.GetString("DRESDEFF200", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF201 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF201() As String
            Get
                Return ResourceManager.GetString("DRESDEFF201", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF206 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF206() As String
            Get
                Return ResourceManager.GetString("DRESDEFF206", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF207 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF207() As String
            Get
                Return ResourceManager.GetString("DRESDEFF207", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF208 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF208() As String
            Get
                Return ResourceManager.GetString("DRESDEFF208", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF210 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF210() As String
            Get
                Return ResourceManager.GetString("DRESDEFF210", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF212 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF212() As String
            Get
                Return ResourceManager.GetString("DRESDEFF212", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF214 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF214() As String
            Get
                Return ResourceManager.GetString("DRESDEFF214", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF215 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF215() As String
            Get
                Return ResourceManager.GetString("DRESDEFF215", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF221 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF221() As String
            Get
                Return ResourceManager.GetString("DRESDEFF221", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF230 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF230() As String
            Get
                Return ResourceManager.GetString("DRESDEFF230", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF240 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF240() As String
            Get
                Return ResourceManager.GetString("DRESDEFF240", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF241 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF241() As String
            Get
                Return ResourceManager.GetString("DRESDEFF241", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF242 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF242() As String
            Get
                Return ResourceManager.GetString("DRESDEFF242", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF250 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF250() As String
            Get
                Return ResourceManager.GetString("DRESDEFF250", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF254 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF254() As String
            Get
                Return ResourceManager.GetString("DRESDEFF254", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF257 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF257() As String
            Get
                Return ResourceManager.GetString("DRESDEFF257", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF259 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF259() As String
            Get
                Return ResourceManager.GetString("DRESDEFF259", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF260 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF260() As String
            Get
                Return ResourceManager.GetString("DRESDEFF260", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF261 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF261() As String
            Get
                Return ResourceManager.GetString("DRESDEFF261", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF262 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF262() As String
            Get
                Return ResourceManager.GetString("DRESDEFF262", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF265 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF265() As String
            Get
                Return ResourceManager.GetString("DRESDEFF265", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF268 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF268() As String
            Get
                Return ResourceManager.GetString("DRESDEFF268", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF269 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF269() As String
            Get
                Return ResourceManager.GetString("DRESDEFF269", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF270 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF270() As String
            Get
                Return ResourceManager.GetString("DRESDEFF270", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF282 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF282() As String
            Get
                Return ResourceManager.GetString("DRESDEFF282", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF290 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF290() As String
            Get
                Return ResourceManager.GetString("DRESDEFF290", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF292 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF292() As String
            Get
                Return ResourceManager.GetString("DRESDEFF292", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF300 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF300() As String
            Get
                Return ResourceManager.GetString("DRESDEFF300", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF309 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF309() As String
            Get
                Return ResourceManager.GetString("DRESDEFF309", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF310 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF310() As String
            Get
                Return ResourceManager.GetString("DRESDEFF310", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF316 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF316() As String
            Get
                Return ResourceManager.GetString("DRESDEFF316", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF320 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF320() As String
            Get
                Return ResourceManager.GetString("DRESDEFF320", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF332 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF332() As String
            Get
                Return ResourceManager.GetString("DRESDEFF332", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF340 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF340() As String
            Get
                Return ResourceManager.GetString("DRESDEFF340", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF342 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF342() As String
            Get
                Return ResourceManager.GetString("DRESDEFF342", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF350 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF350() As String
            Get
                Return ResourceManager.GetString("DRESDEFF350", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF360 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF360() As String
            Get
                Return ResourceManager.GetString("DRESDEFF360", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF362 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF362() As String
            Get
                Return ResourceManager.GetString("DRESDEFF362", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF365 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF365() As String
            Get
                Return ResourceManager.GetString("DRESDEFF365", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF370 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF370() As String
            Get
                Return ResourceManager.GetString("DRESDEFF370", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF380 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF380() As String
            Get
                Return ResourceManager.GetString("DRESDEFF380", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF390 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF390() As String
            Get
                Return ResourceManager.GetString("DRESDEFF390", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF395 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF395() As String
            Get
                Return ResourceManager.GetString("DRESDEFF395", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF400 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF400() As String
            Get
                Return ResourceManager.GetString("DRESDEFF400", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF413 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF413() As String
            Get
                Return ResourceManager.GetString("DRESDEFF413", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF420 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF420() As String
            Get
                Return ResourceManager.GetString("DRESDEFF420", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF426 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF426() As String
            Get
                Return ResourceManager.GetString("DRESDEFF426", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF430 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF430() As String
            Get
                Return ResourceManager.GetString("DRESDEFF430", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF440 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF440() As String
            Get
                Return ResourceManager.GetString("DRESDEFF440", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF445 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF445() As String
            Get
                Return ResourceManager.GetString("DRESDEFF445", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF446 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF446() As String
            Get
                Return ResourceManager.GetString("DRESDEFF446", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF447 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF447() As String
            Get
                Return ResourceManager.GetString("DRESDEFF447", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF450 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF450() As String
            Get
                Return ResourceManager.GetString("DRESDEFF450", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF460 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF460() As String
            Get
                Return ResourceManager.GetString("DRESDEFF460", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF478 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF478() As String
            Get
                Return ResourceManager.GetString("DRESDEFF478", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF480 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF480() As String
            Get
                Return ResourceManager.GetString("DRESDEFF480", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF491 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF491() As String
            Get
                Return ResourceManager.GetString("DRESDEFF491", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF500 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF500() As String
            Get
                Return ResourceManager.GetString("DRESDEFF500", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF502 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF502() As String
            Get
                Return ResourceManager.GetString("DRESDEFF502", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF505 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF505() As String
            Get
                Return ResourceManager.GetString("DRESDEFF505", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF506 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF506() As String
            Get
                Return ResourceManager.GetString("DRESDEFF506", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF508 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF508() As String
            Get
                Return ResourceManager.GetString("DRESDEFF508", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF510 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF510() As String
            Get
                Return ResourceManager.GetString("DRESDEFF510", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF511 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF511() As String
            Get
                Return ResourceManager.GetString("DRESDEFF511", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF513 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF513() As String
            Get
                Return ResourceManager.GetString("DRESDEFF513", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF515 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF515() As String
            Get
                Return ResourceManager.GetString("DRESDEFF515", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF516 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF516() As String
            Get
                Return ResourceManager.GetString("DRESDEFF516", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF520 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF520() As String
            Get
                Return ResourceManager.GetString("DRESDEFF520", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF522 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF522() As String
            Get
                Return ResourceManager.GetString("DRESDEFF522", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF524 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF524() As String
            Get
                Return ResourceManager.GetString("DRESDEFF524", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF530 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF530() As String
            Get
                Return ResourceManager.GetString("DRESDEFF530", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF532 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF532() As String
            Get
                Return ResourceManager.GetString("DRESDEFF532", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF533 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF533() As String
            Get
                Return ResourceManager.GetString("DRESDEFF533", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF540 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF540() As String
            Get
                Return ResourceManager.GetString("DRESDEFF540", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF542 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF542() As String
            Get
                Return ResourceManager.GetString("DRESDEFF542", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF545 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF545() As String
            Get
                Return ResourceManager.GetString("DRESDEFF545", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF546 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF546() As String
            Get
                Return ResourceManager.GetString("DRESDEFF546", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF550 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF550() As String
            Get
                Return ResourceManager.GetString("DRESDEFF550", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF555 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF555() As String
            Get
                Return ResourceManager.GetString("DRESDEFF555", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF568 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF568() As String
            Get
                Return ResourceManager.GetString("DRESDEFF568", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF570 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF570() As String
            Get
                Return ResourceManager.GetString("DRESDEFF570", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF585 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF585() As String
            Get
                Return ResourceManager.GetString("DRESDEFF585", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF590 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF590() As String
            Get
                Return ResourceManager.GetString("DRESDEFF590", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF600 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF600() As String
            Get
                Return ResourceManager.GetString("DRESDEFF600", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF601 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF601() As String
            Get
                Return ResourceManager.GetString("DRESDEFF601", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF604 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF604() As String
            Get
                Return ResourceManager.GetString("DRESDEFF604", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF608 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF608() As String
            Get
                Return ResourceManager.GetString("DRESDEFF608", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF609 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF609() As String
            Get
                Return ResourceManager.GetString("DRESDEFF609", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF610 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF610() As String
            Get
                Return ResourceManager.GetString("DRESDEFF610", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF611 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF611() As String
            Get
                Return ResourceManager.GetString("DRESDEFF611", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF612 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF612() As String
            Get
                Return ResourceManager.GetString("DRESDEFF612", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF614 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF614() As String
            Get
                Return ResourceManager.GetString("DRESDEFF614", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF620 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF620() As String
            Get
                Return ResourceManager.GetString("DRESDEFF620", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF622 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF622() As String
            Get
                Return ResourceManager.GetString("DRESDEFF622", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF630 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF630() As String
            Get
                Return ResourceManager.GetString("DRESDEFF630", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF640 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF640() As String
            Get
                Return ResourceManager.GetString("DRESDEFF640", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF641 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF641() As String
            Get
                Return ResourceManager.GetString("DRESDEFF641", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF643 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF643() As String
            Get
                Return ResourceManager.GetString("DRESDEFF643", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF650 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF650() As String
            Get
                Return ResourceManager.GetString("DRESDEFF650", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF651 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF651() As String
            Get
                Return ResourceManager.GetString("DRESDEFF651", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF653 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF653() As String
            Get
                Return ResourceManager.GetString("DRESDEFF653", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF660 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF660() As String
            Get
                Return ResourceManager.GetString("DRESDEFF660", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF662 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF662() As String
            Get
                Return ResourceManager.GetString("DRESDEFF662", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF666 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF666() As String
            Get
                Return ResourceManager.GetString("DRESDEFF666", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF670 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF670() As String
            Get
                Return ResourceManager.GetString("DRESDEFF670", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF672 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF672() As String
            Get
                Return ResourceManager.GetString("DRESDEFF672", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF680 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF680() As String
            Get
                Return ResourceManager.GetString("DRESDEFF680", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF692 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF692() As String
            Get
                Return ResourceManager.GetString("DRESDEFF692", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF700 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF700() As String
            Get
                Return ResourceManager.GetString("DRESDEFF700", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF703 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF703() As String
            Get
                Return ResourceManager.GetString("DRESDEFF703", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF711 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF711() As String
            Get
                Return ResourceManager.GetString("DRESDEFF711", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF714 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF714() As String
            Get
                Return ResourceManager.GetString("DRESDEFF714", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF720 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF720() As String
            Get
                Return ResourceManager.GetString("DRESDEFF720", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF721 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF721() As String
            Get
                Return ResourceManager.GetString("DRESDEFF721", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF724 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF724() As String
            Get
                Return ResourceManager.GetString("DRESDEFF724", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die DRESDEFF731 ähnelt.
        '''</summary>
        Friend ReadOnly Property DRESDEFF731() As String
            Get
                Return ResourceManager.GetString("DRESDEFF731", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
