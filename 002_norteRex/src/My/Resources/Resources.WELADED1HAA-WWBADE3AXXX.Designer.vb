Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property WELADED1HAA() As String
            Get
                Return ResourceManager.GetString("WELADED1HAA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HAM() As String
            Get
                Return ResourceManager.GetString("WELADED1HAM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HAT() As String
            Get
                Return ResourceManager.GetString("WELADED1HAT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HAW() As String
            Get
                Return ResourceManager.GetString("WELADED1HAW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HEM() As String
            Get
                Return ResourceManager.GetString("WELADED1HEM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HEN() As String
            Get
                Return ResourceManager.GetString("WELADED1HEN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HER() As String
            Get
                Return ResourceManager.GetString("WELADED1HER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HGH() As String
            Get
                Return ResourceManager.GetString("WELADED1HGH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HIL() As String
            Get
                Return ResourceManager.GetString("WELADED1HIL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HON() As String
            Get
                Return ResourceManager.GetString("WELADED1HON", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HRN() As String
            Get
                Return ResourceManager.GetString("WELADED1HRN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HSL() As String
            Get
                Return ResourceManager.GetString("WELADED1HSL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HTG() As String
            Get
                Return ResourceManager.GetString("WELADED1HTG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1HXB() As String
            Get
                Return ResourceManager.GetString("WELADED1HXB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1IBB() As String
            Get
                Return ResourceManager.GetString("WELADED1IBB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1ISL() As String
            Get
                Return ResourceManager.GetString("WELADED1ISL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1KAM() As String
            Get
                Return ResourceManager.GetString("WELADED1KAM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1KLE() As String
            Get
                Return ResourceManager.GetString("WELADED1KLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1KMZ() As String
            Get
                Return ResourceManager.GetString("WELADED1KMZ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1KSD() As String
            Get
                Return ResourceManager.GetString("WELADED1KSD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1KST() As String
            Get
                Return ResourceManager.GetString("WELADED1KST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LAF() As String
            Get
                Return ResourceManager.GetString("WELADED1LAF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LEI() As String
            Get
                Return ResourceManager.GetString("WELADED1LEI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LEM() As String
            Get
                Return ResourceManager.GetString("WELADED1LEM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LEN() As String
            Get
                Return ResourceManager.GetString("WELADED1LEN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LIP() As String
            Get
                Return ResourceManager.GetString("WELADED1LIP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LOS() As String
            Get
                Return ResourceManager.GetString("WELADED1LOS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LSD() As String
            Get
                Return ResourceManager.GetString("WELADED1LSD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1LUN() As String
            Get
                Return ResourceManager.GetString("WELADED1LUN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1MES() As String
            Get
                Return ResourceManager.GetString("WELADED1MES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1MIN() As String
            Get
                Return ResourceManager.GetString("WELADED1MIN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1MOL() As String
            Get
                Return ResourceManager.GetString("WELADED1MOL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1MOR() As String
            Get
                Return ResourceManager.GetString("WELADED1MOR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1MST() As String
            Get
                Return ResourceManager.GetString("WELADED1MST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1MTW() As String
            Get
                Return ResourceManager.GetString("WELADED1MTW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1NVL() As String
            Get
                Return ResourceManager.GetString("WELADED1NVL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1OBH() As String
            Get
                Return ResourceManager.GetString("WELADED1OBH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1OEH() As String
            Get
                Return ResourceManager.GetString("WELADED1OEH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1OPE() As String
            Get
                Return ResourceManager.GetString("WELADED1OPE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1OPR() As String
            Get
                Return ResourceManager.GetString("WELADED1OPR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1OSL() As String
            Get
                Return ResourceManager.GetString("WELADED1OSL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1PBN() As String
            Get
                Return ResourceManager.GetString("WELADED1PBN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1PLB() As String
            Get
                Return ResourceManager.GetString("WELADED1PLB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1PLX() As String
            Get
                Return ResourceManager.GetString("WELADED1PLX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1PMB() As String
            Get
                Return ResourceManager.GetString("WELADED1PMB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1PRP() As String
            Get
                Return ResourceManager.GetString("WELADED1PRP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1PWF() As String
            Get
                Return ResourceManager.GetString("WELADED1PWF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1REK() As String
            Get
                Return ResourceManager.GetString("WELADED1REK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1RHB() As String
            Get
                Return ResourceManager.GetString("WELADED1RHB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1RHD() As String
            Get
                Return ResourceManager.GetString("WELADED1RHD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1RHN() As String
            Get
                Return ResourceManager.GetString("WELADED1RHN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1RTG() As String
            Get
                Return ResourceManager.GetString("WELADED1RTG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1RVW() As String
            Get
                Return ResourceManager.GetString("WELADED1RVW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1SGB() As String
            Get
                Return ResourceManager.GetString("WELADED1SGB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1SIE() As String
            Get
                Return ResourceManager.GetString("WELADED1SIE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1SLM() As String
            Get
                Return ResourceManager.GetString("WELADED1SLM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1SMB() As String
            Get
                Return ResourceManager.GetString("WELADED1SMB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1SOS() As String
            Get
                Return ResourceManager.GetString("WELADED1SOS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1STB() As String
            Get
                Return ResourceManager.GetString("WELADED1STB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1STF() As String
            Get
                Return ResourceManager.GetString("WELADED1STF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1STL() As String
            Get
                Return ResourceManager.GetString("WELADED1STL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1STR() As String
            Get
                Return ResourceManager.GetString("WELADED1STR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1SWT() As String
            Get
                Return ResourceManager.GetString("WELADED1SWT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1TGU() As String
            Get
                Return ResourceManager.GetString("WELADED1TGU", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1UMP() As String
            Get
                Return ResourceManager.GetString("WELADED1UMP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1UMX() As String
            Get
                Return ResourceManager.GetString("WELADED1UMX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1UNN() As String
            Get
                Return ResourceManager.GetString("WELADED1UNN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1VEL() As String
            Get
                Return ResourceManager.GetString("WELADED1VEL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1VSM() As String
            Get
                Return ResourceManager.GetString("WELADED1VSM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WBB() As String
            Get
                Return ResourceManager.GetString("WELADED1WBB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WDB() As String
            Get
                Return ResourceManager.GetString("WELADED1WDB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WES() As String
            Get
                Return ResourceManager.GetString("WELADED1WES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WET() As String
            Get
                Return ResourceManager.GetString("WELADED1WET", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WIE() As String
            Get
                Return ResourceManager.GetString("WELADED1WIE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WMK() As String
            Get
                Return ResourceManager.GetString("WELADED1WMK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WRL() As String
            Get
                Return ResourceManager.GetString("WELADED1WRL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WRN() As String
            Get
                Return ResourceManager.GetString("WELADED1WRN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1WTN() As String
            Get
                Return ResourceManager.GetString("WELADED1WTN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADED1ZWI() As String
            Get
                Return ResourceManager.GetString("WELADED1ZWI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADEDDXXX() As String
            Get
                Return ResourceManager.GetString("WELADEDDXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADEDLLEV() As String
            Get
                Return ResourceManager.GetString("WELADEDLLEV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADEDNXXX() As String
            Get
                Return ResourceManager.GetString("WELADEDNXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WELADEDRXXX() As String
            Get
                Return ResourceManager.GetString("WELADEDRXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WERHDED1XXX() As String
            Get
                Return ResourceManager.GetString("WERHDED1XXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIBADE5WXXX() As String
            Get
                Return ResourceManager.GetString("WIBADE5WXXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WKVBDEM1XXX() As String
            Get
                Return ResourceManager.GetString("WKVBDEM1XXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WLAHDE44XXX() As String
            Get
                Return ResourceManager.GetString("WLAHDE44XXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WUIDDEF1XXX() As String
            Get
                Return ResourceManager.GetString("WUIDDEF1XXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WUPSDE33XXX() As String
            Get
                Return ResourceManager.GetString("WUPSDE33XXX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WWBADE3AXXX() As String
            Get
                Return ResourceManager.GetString("WWBADE3AXXX", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
