Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to SABADE5SXXX.
        '''</summary>
        Friend ReadOnly Property SABADE5SXXX() As String
            Get
                Return ResourceManager.GetString("SABADE5SXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SABCDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SABCDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SABCDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SABDDE81XXX.
        '''</summary>
        Friend ReadOnly Property SABDDE81XXX() As String
            Get
                Return ResourceManager.GetString("SABDDE81XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SABUDES1XXX.
        '''</summary>
        Friend ReadOnly Property SABUDES1XXX() As String
            Get
                Return ResourceManager.GetString("SABUDES1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SAKSDE55XXX.
        '''</summary>
        Friend ReadOnly Property SAKSDE55XXX() As String
            Get
                Return ResourceManager.GetString("SAKSDE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SALADE51HOM.
        '''</summary>
        Friend ReadOnly Property SALADE51HOM() As String
            Get
                Return ResourceManager.GetString("SALADE51HOM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SALADE51NKS.
        '''</summary>
        Friend ReadOnly Property SALADE51NKS() As String
            Get
                Return ResourceManager.GetString("SALADE51NKS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SALADE51VKS.
        '''</summary>
        Friend ReadOnly Property SALADE51VKS() As String
            Get
                Return ResourceManager.GetString("SALADE51VKS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SALADE51WND.
        '''</summary>
        Friend ReadOnly Property SALADE51WND() As String
            Get
                Return ResourceManager.GetString("SALADE51WND", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SALADE55XXX.
        '''</summary>
        Friend ReadOnly Property SALADE55XXX() As String
            Get
                Return ResourceManager.GetString("SALADE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SBCRDE66XXX.
        '''</summary>
        Friend ReadOnly Property SBCRDE66XXX() As String
            Get
                Return ResourceManager.GetString("SBCRDE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SBINDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SBINDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SBINDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SBOSDEMXXXX.
        '''</summary>
        Friend ReadOnly Property SBOSDEMXXXX() As String
            Get
                Return ResourceManager.GetString("SBOSDEMXXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SBREDE22XXX.
        '''</summary>
        Friend ReadOnly Property SBREDE22XXX() As String
            Get
                Return ResourceManager.GetString("SBREDE22XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SCBLDEFXXXX.
        '''</summary>
        Friend ReadOnly Property SCBLDEFXXXX() As String
            Get
                Return ResourceManager.GetString("SCBLDEFXXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SCFBDE33XXX.
        '''</summary>
        Friend ReadOnly Property SCFBDE33XXX() As String
            Get
                Return ResourceManager.GetString("SCFBDE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SCHWDESSXXX.
        '''</summary>
        Friend ReadOnly Property SCHWDESSXXX() As String
            Get
                Return ResourceManager.GetString("SCHWDESSXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SCRUDE51XXX.
        '''</summary>
        Friend ReadOnly Property SCRUDE51XXX() As String
            Get
                Return ResourceManager.GetString("SCRUDE51XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SDUEDE33XXX.
        '''</summary>
        Friend ReadOnly Property SDUEDE33XXX() As String
            Get
                Return ResourceManager.GetString("SDUEDE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SEATDE21XXX.
        '''</summary>
        Friend ReadOnly Property SEATDE21XXX() As String
            Get
                Return ResourceManager.GetString("SEATDE21XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SECGDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SECGDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SECGDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to &lt;?xml version=&quot;1.0&quot; encoding=&quot;UTF-16&quot; standalone=&quot;yes&quot;?&gt;
        '''&lt;root&gt;
        '''  &lt;!-- 
        '''    Microsoft ResX Schema 
        '''    
        '''    Version 2.0
        '''    
        '''    The primary goals of this format is to allow a simple XML format 
        '''    that is mostly human readable. The generation and parsing of the 
        '''    various data types are done through the TypeConverter classes 
        '''    associated with the data types.
        '''    
        '''    Example:
        '''    
        '''    ... ado.net/XML headers &amp; schema ...
        '''    &lt;resheader name=&quot;resmimetype&quot;&gt;text/microsoft-resx&lt;/resheader&gt;
        '''    &lt;resheader name=&quot;version&quot;&gt;2.0&lt;/resheader&gt;
        '''    &lt;resheader name=&quot;reader&quot;&gt;System.Resources.ResXResourceReader, Sys [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property sepa() As String
            Get
                Return ResourceManager.GetString("sepa", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SEPBDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SEPBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SEPBDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SGSSDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SGSSDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SGSSDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SHBKDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SHBKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SHBKDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SIBADEMMXXX.
        '''</summary>
        Friend ReadOnly Property SIBADEMMXXX() As String
            Get
                Return ResourceManager.GetString("SIBADEMMXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SIBSDEHHXXX.
        '''</summary>
        Friend ReadOnly Property SIBSDEHHXXX() As String
            Get
                Return ResourceManager.GetString("SIBSDEHHXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SIHRDEH1FFM.
        '''</summary>
        Friend ReadOnly Property SIHRDEH1FFM() As String
            Get
                Return ResourceManager.GetString("SIHRDEH1FFM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SIHRDEH1HAM.
        '''</summary>
        Friend ReadOnly Property SIHRDEH1HAM() As String
            Get
                Return ResourceManager.GetString("SIHRDEH1HAM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SIKBDE55XXX.
        '''</summary>
        Friend ReadOnly Property SIKBDE55XXX() As String
            Get
                Return ResourceManager.GetString("SIKBDE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SKGIDE5FXXX.
        '''</summary>
        Friend ReadOnly Property SKGIDE5FXXX() As String
            Get
                Return ResourceManager.GetString("SKGIDE5FXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SKHRDE6WXXX.
        '''</summary>
        Friend ReadOnly Property SKHRDE6WXXX() As String
            Get
                Return ResourceManager.GetString("SKHRDE6WXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SKLODE66XXX.
        '''</summary>
        Friend ReadOnly Property SKLODE66XXX() As String
            Get
                Return ResourceManager.GetString("SKLODE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SKODDE21XXX.
        '''</summary>
        Friend ReadOnly Property SKODDE21XXX() As String
            Get
                Return ResourceManager.GetString("SKODDE21XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SKPADEB1XXX.
        '''</summary>
        Friend ReadOnly Property SKPADEB1XXX() As String
            Get
                Return ResourceManager.GetString("SKPADEB1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SLZODE22XXX.
        '''</summary>
        Friend ReadOnly Property SLZODE22XXX() As String
            Get
                Return ResourceManager.GetString("SLZODE22XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SMBCDEDDXXX.
        '''</summary>
        Friend ReadOnly Property SMBCDEDDXXX() As String
            Get
                Return ResourceManager.GetString("SMBCDEDDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SMBCDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SMBCDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SMBCDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SMHBDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SMHBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SMHBDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOBKDEB2XXX.
        '''</summary>
        Friend ReadOnly Property SOBKDEB2XXX() As String
            Get
                Return ResourceManager.GetString("SOBKDEB2XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOBKDEBBXXX.
        '''</summary>
        Friend ReadOnly Property SOBKDEBBXXX() As String
            Get
                Return ResourceManager.GetString("SOBKDEBBXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOGEDEFFXXX.
        '''</summary>
        Friend ReadOnly Property SOGEDEFFXXX() As String
            Get
                Return ResourceManager.GetString("SOGEDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1BAD.
        '''</summary>
        Friend ReadOnly Property SOLADES1BAD() As String
            Get
                Return ResourceManager.GetString("SOLADES1BAD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1BAL.
        '''</summary>
        Friend ReadOnly Property SOLADES1BAL() As String
            Get
                Return ResourceManager.GetString("SOLADES1BAL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1BAT.
        '''</summary>
        Friend ReadOnly Property SOLADES1BAT() As String
            Get
                Return ResourceManager.GetString("SOLADES1BAT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1BHL.
        '''</summary>
        Friend ReadOnly Property SOLADES1BHL() As String
            Get
                Return ResourceManager.GetString("SOLADES1BHL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1BND.
        '''</summary>
        Friend ReadOnly Property SOLADES1BND() As String
            Get
                Return ResourceManager.GetString("SOLADES1BND", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1DES.
        '''</summary>
        Friend ReadOnly Property SOLADES1DES() As String
            Get
                Return ResourceManager.GetString("SOLADES1DES", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1DLN.
        '''</summary>
        Friend ReadOnly Property SOLADES1DLN() As String
            Get
                Return ResourceManager.GetString("SOLADES1DLN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1ENG.
        '''</summary>
        Friend ReadOnly Property SOLADES1ENG() As String
            Get
                Return ResourceManager.GetString("SOLADES1ENG", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1ETT.
        '''</summary>
        Friend ReadOnly Property SOLADES1ETT() As String
            Get
                Return ResourceManager.GetString("SOLADES1ETT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1FDS.
        '''</summary>
        Friend ReadOnly Property SOLADES1FDS() As String
            Get
                Return ResourceManager.GetString("SOLADES1FDS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1GEB.
        '''</summary>
        Friend ReadOnly Property SOLADES1GEB() As String
            Get
                Return ResourceManager.GetString("SOLADES1GEB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1GRM.
        '''</summary>
        Friend ReadOnly Property SOLADES1GRM() As String
            Get
                Return ResourceManager.GetString("SOLADES1GRM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1HAL.
        '''</summary>
        Friend ReadOnly Property SOLADES1HAL() As String
            Get
                Return ResourceManager.GetString("SOLADES1HAL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1HDB.
        '''</summary>
        Friend ReadOnly Property SOLADES1HDB() As String
            Get
                Return ResourceManager.GetString("SOLADES1HDB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1HDH.
        '''</summary>
        Friend ReadOnly Property SOLADES1HDH() As String
            Get
                Return ResourceManager.GetString("SOLADES1HDH", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1HOC.
        '''</summary>
        Friend ReadOnly Property SOLADES1HOC() As String
            Get
                Return ResourceManager.GetString("SOLADES1HOC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1HSW.
        '''</summary>
        Friend ReadOnly Property SOLADES1HSW() As String
            Get
                Return ResourceManager.GetString("SOLADES1HSW", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1KEL.
        '''</summary>
        Friend ReadOnly Property SOLADES1KEL() As String
            Get
                Return ResourceManager.GetString("SOLADES1KEL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1KNZ.
        '''</summary>
        Friend ReadOnly Property SOLADES1KNZ() As String
            Get
                Return ResourceManager.GetString("SOLADES1KNZ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1KUN.
        '''</summary>
        Friend ReadOnly Property SOLADES1KUN() As String
            Get
                Return ResourceManager.GetString("SOLADES1KUN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1LBG.
        '''</summary>
        Friend ReadOnly Property SOLADES1LBG() As String
            Get
                Return ResourceManager.GetString("SOLADES1LBG", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1MEI.
        '''</summary>
        Friend ReadOnly Property SOLADES1MEI() As String
            Get
                Return ResourceManager.GetString("SOLADES1MEI", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1MGL.
        '''</summary>
        Friend ReadOnly Property SOLADES1MGL() As String
            Get
                Return ResourceManager.GetString("SOLADES1MGL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1MOS.
        '''</summary>
        Friend ReadOnly Property SOLADES1MOS() As String
            Get
                Return ResourceManager.GetString("SOLADES1MOS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1OFG.
        '''</summary>
        Friend ReadOnly Property SOLADES1OFG() As String
            Get
                Return ResourceManager.GetString("SOLADES1OFG", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1PFD.
        '''</summary>
        Friend ReadOnly Property SOLADES1PFD() As String
            Get
                Return ResourceManager.GetString("SOLADES1PFD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1RAS.
        '''</summary>
        Friend ReadOnly Property SOLADES1RAS() As String
            Get
                Return ResourceManager.GetString("SOLADES1RAS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1REN.
        '''</summary>
        Friend ReadOnly Property SOLADES1REN() As String
            Get
                Return ResourceManager.GetString("SOLADES1REN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1REU.
        '''</summary>
        Friend ReadOnly Property SOLADES1REU() As String
            Get
                Return ResourceManager.GetString("SOLADES1REU", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1RVB.
        '''</summary>
        Friend ReadOnly Property SOLADES1RVB() As String
            Get
                Return ResourceManager.GetString("SOLADES1RVB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1RWL.
        '''</summary>
        Friend ReadOnly Property SOLADES1RWL() As String
            Get
                Return ResourceManager.GetString("SOLADES1RWL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1SAL.
        '''</summary>
        Friend ReadOnly Property SOLADES1SAL() As String
            Get
                Return ResourceManager.GetString("SOLADES1SAL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1SCH.
        '''</summary>
        Friend ReadOnly Property SOLADES1SCH() As String
            Get
                Return ResourceManager.GetString("SOLADES1SCH", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1SFH.
        '''</summary>
        Friend ReadOnly Property SOLADES1SFH() As String
            Get
                Return ResourceManager.GetString("SOLADES1SFH", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1SHA.
        '''</summary>
        Friend ReadOnly Property SOLADES1SHA() As String
            Get
                Return ResourceManager.GetString("SOLADES1SHA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1SIG.
        '''</summary>
        Friend ReadOnly Property SOLADES1SIG() As String
            Get
                Return ResourceManager.GetString("SOLADES1SIG", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1SNG.
        '''</summary>
        Friend ReadOnly Property SOLADES1SNG() As String
            Get
                Return ResourceManager.GetString("SOLADES1SNG", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1STB.
        '''</summary>
        Friend ReadOnly Property SOLADES1STB() As String
            Get
                Return ResourceManager.GetString("SOLADES1STB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1STF.
        '''</summary>
        Friend ReadOnly Property SOLADES1STF() As String
            Get
                Return ResourceManager.GetString("SOLADES1STF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1STO.
        '''</summary>
        Friend ReadOnly Property SOLADES1STO() As String
            Get
                Return ResourceManager.GetString("SOLADES1STO", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1SUW.
        '''</summary>
        Friend ReadOnly Property SOLADES1SUW() As String
            Get
                Return ResourceManager.GetString("SOLADES1SUW", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1TBB.
        '''</summary>
        Friend ReadOnly Property SOLADES1TBB() As String
            Get
                Return ResourceManager.GetString("SOLADES1TBB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1TUB.
        '''</summary>
        Friend ReadOnly Property SOLADES1TUB() As String
            Get
                Return ResourceManager.GetString("SOLADES1TUB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1TUT.
        '''</summary>
        Friend ReadOnly Property SOLADES1TUT() As String
            Get
                Return ResourceManager.GetString("SOLADES1TUT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1ULM.
        '''</summary>
        Friend ReadOnly Property SOLADES1ULM() As String
            Get
                Return ResourceManager.GetString("SOLADES1ULM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1VSS.
        '''</summary>
        Friend ReadOnly Property SOLADES1VSS() As String
            Get
                Return ResourceManager.GetString("SOLADES1VSS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1WBN.
        '''</summary>
        Friend ReadOnly Property SOLADES1WBN() As String
            Get
                Return ResourceManager.GetString("SOLADES1WBN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADES1WOF.
        '''</summary>
        Friend ReadOnly Property SOLADES1WOF() As String
            Get
                Return ResourceManager.GetString("SOLADES1WOF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST428.
        '''</summary>
        Friend ReadOnly Property SOLADEST428() As String
            Get
                Return ResourceManager.GetString("SOLADEST428", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST437.
        '''</summary>
        Friend ReadOnly Property SOLADEST437() As String
            Get
                Return ResourceManager.GetString("SOLADEST437", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST447.
        '''</summary>
        Friend ReadOnly Property SOLADEST447() As String
            Get
                Return ResourceManager.GetString("SOLADEST447", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST454.
        '''</summary>
        Friend ReadOnly Property SOLADEST454() As String
            Get
                Return ResourceManager.GetString("SOLADEST454", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST457.
        '''</summary>
        Friend ReadOnly Property SOLADEST457() As String
            Get
                Return ResourceManager.GetString("SOLADEST457", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST484.
        '''</summary>
        Friend ReadOnly Property SOLADEST484() As String
            Get
                Return ResourceManager.GetString("SOLADEST484", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST487.
        '''</summary>
        Friend ReadOnly Property SOLADEST487() As String
            Get
                Return ResourceManager.GetString("SOLADEST487", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST490.
        '''</summary>
        Friend ReadOnly Property SOLADEST490() As String
            Get
                Return ResourceManager.GetString("SOLADEST490", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST493.
        '''</summary>
        Friend ReadOnly Property SOLADEST493() As String
            Get
                Return ResourceManager.GetString("SOLADEST493", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST550.
        '''</summary>
        Friend ReadOnly Property SOLADEST550() As String
            Get
                Return ResourceManager.GetString("SOLADEST550", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST600.
        '''</summary>
        Friend ReadOnly Property SOLADEST600() As String
            Get
                Return ResourceManager.GetString("SOLADEST600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST601.
        '''</summary>
        Friend ReadOnly Property SOLADEST601() As String
            Get
                Return ResourceManager.GetString("SOLADEST601", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST660.
        '''</summary>
        Friend ReadOnly Property SOLADEST660() As String
            Get
                Return ResourceManager.GetString("SOLADEST660", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST663.
        '''</summary>
        Friend ReadOnly Property SOLADEST663() As String
            Get
                Return ResourceManager.GetString("SOLADEST663", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST829.
        '''</summary>
        Friend ReadOnly Property SOLADEST829() As String
            Get
                Return ResourceManager.GetString("SOLADEST829", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST836.
        '''</summary>
        Friend ReadOnly Property SOLADEST836() As String
            Get
                Return ResourceManager.GetString("SOLADEST836", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST861.
        '''</summary>
        Friend ReadOnly Property SOLADEST861() As String
            Get
                Return ResourceManager.GetString("SOLADEST861", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST864.
        '''</summary>
        Friend ReadOnly Property SOLADEST864() As String
            Get
                Return ResourceManager.GetString("SOLADEST864", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST880.
        '''</summary>
        Friend ReadOnly Property SOLADEST880() As String
            Get
                Return ResourceManager.GetString("SOLADEST880", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADEST896.
        '''</summary>
        Friend ReadOnly Property SOLADEST896() As String
            Get
                Return ResourceManager.GetString("SOLADEST896", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLADESTXXX.
        '''</summary>
        Friend ReadOnly Property SOLADESTXXX() As String
            Get
                Return ResourceManager.GetString("SOLADESTXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SOLSDE33XXX.
        '''</summary>
        Friend ReadOnly Property SOLSDE33XXX() As String
            Get
                Return ResourceManager.GetString("SOLSDE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SPBIDE3BXXX.
        '''</summary>
        Friend ReadOnly Property SPBIDE3BXXX() As String
            Get
                Return ResourceManager.GetString("SPBIDE3BXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SPESDE3EXXX.
        '''</summary>
        Friend ReadOnly Property SPESDE3EXXX() As String
            Get
                Return ResourceManager.GetString("SPESDE3EXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SPKHDE2HXXX.
        '''</summary>
        Friend ReadOnly Property SPKHDE2HXXX() As String
            Get
                Return ResourceManager.GetString("SPKHDE2HXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SPKRDE33XXX.
        '''</summary>
        Friend ReadOnly Property SPKRDE33XXX() As String
            Get
                Return ResourceManager.GetString("SPKRDE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SPMHDE3EXXX.
        '''</summary>
        Friend ReadOnly Property SPMHDE3EXXX() As String
            Get
                Return ResourceManager.GetString("SPMHDE3EXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SPSHDE31XXX.
        '''</summary>
        Friend ReadOnly Property SPSHDE31XXX() As String
            Get
                Return ResourceManager.GetString("SPSHDE31XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SSKMDEMMXXX.
        '''</summary>
        Friend ReadOnly Property SSKMDEMMXXX() As String
            Get
                Return ResourceManager.GetString("SSKMDEMMXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SSKNDE77XXX.
        '''</summary>
        Friend ReadOnly Property SSKNDE77XXX() As String
            Get
                Return ResourceManager.GetString("SSKNDE77XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SUFGDE51XXX.
        '''</summary>
        Friend ReadOnly Property SUFGDE51XXX() As String
            Get
                Return ResourceManager.GetString("SUFGDE51XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SUSKDEM1XXX.
        '''</summary>
        Friend ReadOnly Property SUSKDEM1XXX() As String
            Get
                Return ResourceManager.GetString("SUSKDEM1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SWBSDESSXXX.
        '''</summary>
        Friend ReadOnly Property SWBSDESSXXX() As String
            Get
                Return ResourceManager.GetString("SWBSDESSXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SWNBDEBBXXX.
        '''</summary>
        Friend ReadOnly Property SWNBDEBBXXX() As String
            Get
                Return ResourceManager.GetString("SWNBDEBBXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SXPYDEHHXXX.
        '''</summary>
        Friend ReadOnly Property SXPYDEHHXXX() As String
            Get
                Return ResourceManager.GetString("SXPYDEHHXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SYBKDE22BER.
        '''</summary>
        Friend ReadOnly Property SYBKDE22BER() As String
            Get
                Return ResourceManager.GetString("SYBKDE22BER", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SYBKDE22HAM.
        '''</summary>
        Friend ReadOnly Property SYBKDE22HAM() As String
            Get
                Return ResourceManager.GetString("SYBKDE22HAM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SYBKDE22KIE.
        '''</summary>
        Friend ReadOnly Property SYBKDE22KIE() As String
            Get
                Return ResourceManager.GetString("SYBKDE22KIE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to SYBKDE22XXX.
        '''</summary>
        Friend ReadOnly Property SYBKDE22XXX() As String
            Get
                Return ResourceManager.GetString("SYBKDE22XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TCZBDEFFXXX.
        '''</summary>
        Friend ReadOnly Property TCZBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("TCZBDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TEAMDE71TAT.
        '''</summary>
        Friend ReadOnly Property TEAMDE71TAT() As String
            Get
                Return ResourceManager.GetString("TEAMDE71TAT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TEAMDE71XXX.
        '''</summary>
        Friend ReadOnly Property TEAMDE71XXX() As String
            Get
                Return ResourceManager.GetString("TEAMDE71XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TEKRDE71XXX.
        '''</summary>
        Friend ReadOnly Property TEKRDE71XXX() As String
            Get
                Return ResourceManager.GetString("TEKRDE71XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TEZGDEB1001.
        '''</summary>
        Friend ReadOnly Property TEZGDEB1001() As String
            Get
                Return ResourceManager.GetString("TEZGDEB1001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TEZGDEB1002.
        '''</summary>
        Friend ReadOnly Property TEZGDEB1002() As String
            Get
                Return ResourceManager.GetString("TEZGDEB1002", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TEZGDEB1003.
        '''</summary>
        Friend ReadOnly Property TEZGDEB1003() As String
            Get
                Return ResourceManager.GetString("TEZGDEB1003", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TEZGDEB1XXX.
        '''</summary>
        Friend ReadOnly Property TEZGDEB1XXX() As String
            Get
                Return ResourceManager.GetString("TEZGDEB1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TOBADE33XXX.
        '''</summary>
        Friend ReadOnly Property TOBADE33XXX() As String
            Get
                Return ResourceManager.GetString("TOBADE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TRDADEB1PBK.
        '''</summary>
        Friend ReadOnly Property TRDADEB1PBK() As String
            Get
                Return ResourceManager.GetString("TRDADEB1PBK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TRDADEBBDIR.
        '''</summary>
        Friend ReadOnly Property TRDADEBBDIR() As String
            Get
                Return ResourceManager.GetString("TRDADEBBDIR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TRISDE55XXX.
        '''</summary>
        Friend ReadOnly Property TRISDE55XXX() As String
            Get
                Return ResourceManager.GetString("TRISDE55XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TRODDEF1XXX.
        '''</summary>
        Friend ReadOnly Property TRODDEF1XXX() As String
            Get
                Return ResourceManager.GetString("TRODDEF1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TRUFDE66XXX.
        '''</summary>
        Friend ReadOnly Property TRUFDE66XXX() As String
            Get
                Return ResourceManager.GetString("TRUFDE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TRZODEB2XXX.
        '''</summary>
        Friend ReadOnly Property TRZODEB2XXX() As String
            Get
                Return ResourceManager.GetString("TRZODEB2XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TUBDDEDDXXX.
        '''</summary>
        Friend ReadOnly Property TUBDDEDDXXX() As String
            Get
                Return ResourceManager.GetString("TUBDDEDDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TVBADEFFXXX.
        '''</summary>
        Friend ReadOnly Property TVBADEFFXXX() As String
            Get
                Return ResourceManager.GetString("TVBADEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to UBSWDEFFXXX.
        '''</summary>
        Friend ReadOnly Property UBSWDEFFXXX() As String
            Get
                Return ResourceManager.GetString("UBSWDEFFXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to UGBIDEDDXXX.
        '''</summary>
        Friend ReadOnly Property UGBIDEDDXXX() As String
            Get
                Return ResourceManager.GetString("UGBIDEDDXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ULMVDE66XXX.
        '''</summary>
        Friend ReadOnly Property ULMVDE66XXX() As String
            Get
                Return ResourceManager.GetString("ULMVDE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to UMWEDE7NXXX.
        '''</summary>
        Friend ReadOnly Property UMWEDE7NXXX() As String
            Get
                Return ResourceManager.GetString("UMWEDE7NXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to UNBNDE21XXX.
        '''</summary>
        Friend ReadOnly Property UNBNDE21XXX() As String
            Get
                Return ResourceManager.GetString("UNBNDE21XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBANDEMMXXX.
        '''</summary>
        Friend ReadOnly Property VBANDEMMXXX() As String
            Get
                Return ResourceManager.GetString("VBANDEMMXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBGTDE3MXXX.
        '''</summary>
        Friend ReadOnly Property VBGTDE3MXXX() As String
            Get
                Return ResourceManager.GetString("VBGTDE3MXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBMHDE5FXXX.
        '''</summary>
        Friend ReadOnly Property VBMHDE5FXXX() As String
            Get
                Return ResourceManager.GetString("VBMHDE5FXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBPFDE66XXX.
        '''</summary>
        Friend ReadOnly Property VBPFDE66XXX() As String
            Get
                Return ResourceManager.GetString("VBPFDE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRADE6KXXX.
        '''</summary>
        Friend ReadOnly Property VBRADE6KXXX() As String
            Get
                Return ResourceManager.GetString("VBRADE6KXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33305.
        '''</summary>
        Friend ReadOnly Property VBRSDE33305() As String
            Get
                Return ResourceManager.GetString("VBRSDE33305", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33330.
        '''</summary>
        Friend ReadOnly Property VBRSDE33330() As String
            Get
                Return ResourceManager.GetString("VBRSDE33330", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33341.
        '''</summary>
        Friend ReadOnly Property VBRSDE33341() As String
            Get
                Return ResourceManager.GetString("VBRSDE33341", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33342.
        '''</summary>
        Friend ReadOnly Property VBRSDE33342() As String
            Get
                Return ResourceManager.GetString("VBRSDE33342", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33343.
        '''</summary>
        Friend ReadOnly Property VBRSDE33343() As String
            Get
                Return ResourceManager.GetString("VBRSDE33343", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33345.
        '''</summary>
        Friend ReadOnly Property VBRSDE33345() As String
            Get
                Return ResourceManager.GetString("VBRSDE33345", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33346.
        '''</summary>
        Friend ReadOnly Property VBRSDE33346() As String
            Get
                Return ResourceManager.GetString("VBRSDE33346", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33347.
        '''</summary>
        Friend ReadOnly Property VBRSDE33347() As String
            Get
                Return ResourceManager.GetString("VBRSDE33347", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRSDE33XXX.
        '''</summary>
        Friend ReadOnly Property VBRSDE33XXX() As String
            Get
                Return ResourceManager.GetString("VBRSDE33XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VBRTDE6RXXX.
        '''</summary>
        Friend ReadOnly Property VBRTDE6RXXX() As String
            Get
                Return ResourceManager.GetString("VBRTDE6RXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VGAGDEHHXXX.
        '''</summary>
        Friend ReadOnly Property VGAGDEHHXXX() As String
            Get
                Return ResourceManager.GetString("VGAGDEHHXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VOBADESSXXX.
        '''</summary>
        Friend ReadOnly Property VOBADESSXXX() As String
            Get
                Return ResourceManager.GetString("VOBADESSXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VOHADE2HXXX.
        '''</summary>
        Friend ReadOnly Property VOHADE2HXXX() As String
            Get
                Return ResourceManager.GetString("VOHADE2HXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VOLODE66XXX.
        '''</summary>
        Friend ReadOnly Property VOLODE66XXX() As String
            Get
                Return ResourceManager.GetString("VOLODE66XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VONTDEM1XXX.
        '''</summary>
        Friend ReadOnly Property VONTDEM1XXX() As String
            Get
                Return ResourceManager.GetString("VONTDEM1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VOWADE2BXXX.
        '''</summary>
        Friend ReadOnly Property VOWADE2BXXX() As String
            Get
                Return ResourceManager.GetString("VOWADE2BXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VPAYDE32XXX.
        '''</summary>
        Friend ReadOnly Property VPAYDE32XXX() As String
            Get
                Return ResourceManager.GetString("VPAYDE32XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VRBUDE51XXX.
        '''</summary>
        Friend ReadOnly Property VRBUDE51XXX() As String
            Get
                Return ResourceManager.GetString("VRBUDE51XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1001.
        '''</summary>
        Friend ReadOnly Property VZVDDED1001() As String
            Get
                Return ResourceManager.GetString("VZVDDED1001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1002.
        '''</summary>
        Friend ReadOnly Property VZVDDED1002() As String
            Get
                Return ResourceManager.GetString("VZVDDED1002", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1003.
        '''</summary>
        Friend ReadOnly Property VZVDDED1003() As String
            Get
                Return ResourceManager.GetString("VZVDDED1003", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1004.
        '''</summary>
        Friend ReadOnly Property VZVDDED1004() As String
            Get
                Return ResourceManager.GetString("VZVDDED1004", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1005.
        '''</summary>
        Friend ReadOnly Property VZVDDED1005() As String
            Get
                Return ResourceManager.GetString("VZVDDED1005", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1006.
        '''</summary>
        Friend ReadOnly Property VZVDDED1006() As String
            Get
                Return ResourceManager.GetString("VZVDDED1006", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1007.
        '''</summary>
        Friend ReadOnly Property VZVDDED1007() As String
            Get
                Return ResourceManager.GetString("VZVDDED1007", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1008.
        '''</summary>
        Friend ReadOnly Property VZVDDED1008() As String
            Get
                Return ResourceManager.GetString("VZVDDED1008", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VZVDDED1XXX.
        '''</summary>
        Friend ReadOnly Property VZVDDED1XXX() As String
            Get
                Return ResourceManager.GetString("VZVDDED1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WBAGDE61XXX.
        '''</summary>
        Friend ReadOnly Property WBAGDE61XXX() As String
            Get
                Return ResourceManager.GetString("WBAGDE61XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WBAGDEA1XXX.
        '''</summary>
        Friend ReadOnly Property WBAGDEA1XXX() As String
            Get
                Return ResourceManager.GetString("WBAGDEA1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WBWCDEHHXXX.
        '''</summary>
        Friend ReadOnly Property WBWCDEHHXXX() As String
            Get
                Return ResourceManager.GetString("WBWCDEHHXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WEFZDED1XXX.
        '''</summary>
        Friend ReadOnly Property WEFZDED1XXX() As String
            Get
                Return ResourceManager.GetString("WEFZDED1XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WEGBDE77XXX.
        '''</summary>
        Friend ReadOnly Property WEGBDE77XXX() As String
            Get
                Return ResourceManager.GetString("WEGBDE77XXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADE3DXXX.
        '''</summary>
        Friend ReadOnly Property WELADE3DXXX() As String
            Get
                Return ResourceManager.GetString("WELADE3DXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADE3HXXX.
        '''</summary>
        Friend ReadOnly Property WELADE3HXXX() As String
            Get
                Return ResourceManager.GetString("WELADE3HXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADE3LXXX.
        '''</summary>
        Friend ReadOnly Property WELADE3LXXX() As String
            Get
                Return ResourceManager.GetString("WELADE3LXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADE3MXXX.
        '''</summary>
        Friend ReadOnly Property WELADE3MXXX() As String
            Get
                Return ResourceManager.GetString("WELADE3MXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADE3WXXX.
        '''</summary>
        Friend ReadOnly Property WELADE3WXXX() As String
            Get
                Return ResourceManager.GetString("WELADE3WXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADE8LXXX.
        '''</summary>
        Friend ReadOnly Property WELADE8LXXX() As String
            Get
                Return ResourceManager.GetString("WELADE8LXXX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1ALK.
        '''</summary>
        Friend ReadOnly Property WELADED1ALK() As String
            Get
                Return ResourceManager.GetString("WELADED1ALK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1ARN.
        '''</summary>
        Friend ReadOnly Property WELADED1ARN() As String
            Get
                Return ResourceManager.GetString("WELADED1ARN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BEB.
        '''</summary>
        Friend ReadOnly Property WELADED1BEB() As String
            Get
                Return ResourceManager.GetString("WELADED1BEB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BEK.
        '''</summary>
        Friend ReadOnly Property WELADED1BEK() As String
            Get
                Return ResourceManager.GetString("WELADED1BEK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BGK.
        '''</summary>
        Friend ReadOnly Property WELADED1BGK() As String
            Get
                Return ResourceManager.GetString("WELADED1BGK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BLO.
        '''</summary>
        Friend ReadOnly Property WELADED1BLO() As String
            Get
                Return ResourceManager.GetString("WELADED1BLO", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BOC.
        '''</summary>
        Friend ReadOnly Property WELADED1BOC() As String
            Get
                Return ResourceManager.GetString("WELADED1BOC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BOH.
        '''</summary>
        Friend ReadOnly Property WELADED1BOH() As String
            Get
                Return ResourceManager.GetString("WELADED1BOH", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BOT.
        '''</summary>
        Friend ReadOnly Property WELADED1BOT() As String
            Get
                Return ResourceManager.GetString("WELADED1BOT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BST.
        '''</summary>
        Friend ReadOnly Property WELADED1BST() As String
            Get
                Return ResourceManager.GetString("WELADED1BST", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1BUB.
        '''</summary>
        Friend ReadOnly Property WELADED1BUB() As String
            Get
                Return ResourceManager.GetString("WELADED1BUB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1CBN.
        '''</summary>
        Friend ReadOnly Property WELADED1CBN() As String
            Get
                Return ResourceManager.GetString("WELADED1CBN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1DEL.
        '''</summary>
        Friend ReadOnly Property WELADED1DEL() As String
            Get
                Return ResourceManager.GetString("WELADED1DEL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1DIN.
        '''</summary>
        Friend ReadOnly Property WELADED1DIN() As String
            Get
                Return ResourceManager.GetString("WELADED1DIN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1EES.
        '''</summary>
        Friend ReadOnly Property WELADED1EES() As String
            Get
                Return ResourceManager.GetString("WELADED1EES", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1EMR.
        '''</summary>
        Friend ReadOnly Property WELADED1EMR() As String
            Get
                Return ResourceManager.GetString("WELADED1EMR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1EMS.
        '''</summary>
        Friend ReadOnly Property WELADED1EMS() As String
            Get
                Return ResourceManager.GetString("WELADED1EMS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1ENE.
        '''</summary>
        Friend ReadOnly Property WELADED1ENE() As String
            Get
                Return ResourceManager.GetString("WELADED1ENE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1ERK.
        '''</summary>
        Friend ReadOnly Property WELADED1ERK() As String
            Get
                Return ResourceManager.GetString("WELADED1ERK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1ERW.
        '''</summary>
        Friend ReadOnly Property WELADED1ERW() As String
            Get
                Return ResourceManager.GetString("WELADED1ERW", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1EUS.
        '''</summary>
        Friend ReadOnly Property WELADED1EUS() As String
            Get
                Return ResourceManager.GetString("WELADED1EUS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1FGX.
        '''</summary>
        Friend ReadOnly Property WELADED1FGX() As String
            Get
                Return ResourceManager.GetString("WELADED1FGX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1FRE.
        '''</summary>
        Friend ReadOnly Property WELADED1FRE() As String
            Get
                Return ResourceManager.GetString("WELADED1FRE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1FRN.
        '''</summary>
        Friend ReadOnly Property WELADED1FRN() As String
            Get
                Return ResourceManager.GetString("WELADED1FRN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1FTR.
        '''</summary>
        Friend ReadOnly Property WELADED1FTR() As String
            Get
                Return ResourceManager.GetString("WELADED1FTR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GEK.
        '''</summary>
        Friend ReadOnly Property WELADED1GEK() As String
            Get
                Return ResourceManager.GetString("WELADED1GEK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GES.
        '''</summary>
        Friend ReadOnly Property WELADED1GES() As String
            Get
                Return ResourceManager.GetString("WELADED1GES", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GEV.
        '''</summary>
        Friend ReadOnly Property WELADED1GEV() As String
            Get
                Return ResourceManager.GetString("WELADED1GEV", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GLA.
        '''</summary>
        Friend ReadOnly Property WELADED1GLA() As String
            Get
                Return ResourceManager.GetString("WELADED1GLA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GMB.
        '''</summary>
        Friend ReadOnly Property WELADED1GMB() As String
            Get
                Return ResourceManager.GetString("WELADED1GMB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GOC.
        '''</summary>
        Friend ReadOnly Property WELADED1GOC() As String
            Get
                Return ResourceManager.GetString("WELADED1GOC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GRL.
        '''</summary>
        Friend ReadOnly Property WELADED1GRL() As String
            Get
                Return ResourceManager.GetString("WELADED1GRL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GRO.
        '''</summary>
        Friend ReadOnly Property WELADED1GRO() As String
            Get
                Return ResourceManager.GetString("WELADED1GRO", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GTL.
        '''</summary>
        Friend ReadOnly Property WELADED1GTL() As String
            Get
                Return ResourceManager.GetString("WELADED1GTL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELADED1GZE.
        '''</summary>
        Friend ReadOnly Property WELADED1GZE() As String
            Get
                Return ResourceManager.GetString("WELADED1GZE", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
