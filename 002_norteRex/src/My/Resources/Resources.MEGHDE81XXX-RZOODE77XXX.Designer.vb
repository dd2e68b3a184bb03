Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property MEGHDE81XXX() As String
            Get
                Return ResourceManager.GetString("MEGHDE81XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MELIDEHHXXX() As String
            Get
                Return ResourceManager.GetString("MELIDEHHXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MERZDE55XXX() As String
            Get
                Return ResourceManager.GetString("MERZDE55XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property METZDEFFXXX() As String
            Get
                Return ResourceManager.GetString("METZDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MGLSDE33XXX() As String
            Get
                Return ResourceManager.GetString("MGLSDE33XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MHBFDEFFXXX() As String
            Get
                Return ResourceManager.GetString("MHBFDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MHCBDEDDXXX() As String
            Get
                Return ResourceManager.GetString("MHCBDEDDXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MHSBDEHBXXX() As String
            Get
                Return ResourceManager.GetString("MHSBDEHBXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MHYPDEMMXXX() As String
            Get
                Return ResourceManager.GetString("MHYPDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MIBEDEFFXXX() As String
            Get
                Return ResourceManager.GetString("MIBEDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MKBKDE51XXX() As String
            Get
                Return ResourceManager.GetString("MKBKDE51XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MKGMDE51XXX() As String
            Get
                Return ResourceManager.GetString("MKGMDE51XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MLBKDEH1MUE() As String
            Get
                Return ResourceManager.GetString("MLBKDEH1MUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MLPBDE61001() As String
            Get
                Return ResourceManager.GetString("MLPBDE61001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MLPBDE61XXX() As String
            Get
                Return ResourceManager.GetString("MLPBDE61XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MNBIDEF1XXX() As String
            Get
                Return ResourceManager.GetString("MNBIDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MPAYDEB2XXX() As String
            Get
                Return ResourceManager.GetString("MPAYDEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSFFDEFXCND() As String
            Get
                Return ResourceManager.GetString("MSFFDEFXCND", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSFFDEFXXXX() As String
            Get
                Return ResourceManager.GetString("MSFFDEFXXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MVBMDE55XXX() As String
            Get
                Return ResourceManager.GetString("MVBMDE55XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NASSDE55XXX() As String
            Get
                Return ResourceManager.GetString("NASSDE55XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NATXDEFFXXX() As String
            Get
                Return ResourceManager.GetString("NATXDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NATXDEFPXXX() As String
            Get
                Return ResourceManager.GetString("NATXDEFPXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NBAGDE3EXXX() As String
            Get
                Return ResourceManager.GetString("NBAGDE3EXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NBPADEFFXXX() As String
            Get
                Return ResourceManager.GetString("NBPADEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NEELDE22XXX() As String
            Get
                Return ResourceManager.GetString("NEELDE22XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NFHBDE21XXX() As String
            Get
                Return ResourceManager.GetString("NFHBDE21XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BAH() As String
            Get
                Return ResourceManager.GetString("NOLADE21BAH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BDF() As String
            Get
                Return ResourceManager.GetString("NOLADE21BDF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BEB() As String
            Get
                Return ResourceManager.GetString("NOLADE21BEB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BLK() As String
            Get
                Return ResourceManager.GetString("NOLADE21BLK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BOR() As String
            Get
                Return ResourceManager.GetString("NOLADE21BOR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BRD() As String
            Get
                Return ResourceManager.GetString("NOLADE21BRD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BTF() As String
            Get
                Return ResourceManager.GetString("NOLADE21BTF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21BUF() As String
            Get
                Return ResourceManager.GetString("NOLADE21BUF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21CEL() As String
            Get
                Return ResourceManager.GetString("NOLADE21CEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21CLZ() As String
            Get
                Return ResourceManager.GetString("NOLADE21CLZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21CMV() As String
            Get
                Return ResourceManager.GetString("NOLADE21CMV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21CSH() As String
            Get
                Return ResourceManager.GetString("NOLADE21CSH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21DES() As String
            Get
                Return ResourceManager.GetString("NOLADE21DES", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21DUD() As String
            Get
                Return ResourceManager.GetString("NOLADE21DUD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21DVS() As String
            Get
                Return ResourceManager.GetString("NOLADE21DVS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21ECK() As String
            Get
                Return ResourceManager.GetString("NOLADE21ECK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21EIL() As String
            Get
                Return ResourceManager.GetString("NOLADE21EIL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21EIN() As String
            Get
                Return ResourceManager.GetString("NOLADE21EIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21ELH() As String
            Get
                Return ResourceManager.GetString("NOLADE21ELH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21EMS() As String
            Get
                Return ResourceManager.GetString("NOLADE21EMS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21GFW() As String
            Get
                Return ResourceManager.GetString("NOLADE21GFW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21GOE() As String
            Get
                Return ResourceManager.GetString("NOLADE21GOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21GRW() As String
            Get
                Return ResourceManager.GetString("NOLADE21GRW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21GSL() As String
            Get
                Return ResourceManager.GetString("NOLADE21GSL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HAL() As String
            Get
                Return ResourceManager.GetString("NOLADE21HAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HAM() As String
            Get
                Return ResourceManager.GetString("NOLADE21HAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HDL() As String
            Get
                Return ResourceManager.GetString("NOLADE21HDL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HIK() As String
            Get
                Return ResourceManager.GetString("NOLADE21HIK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HIS() As String
            Get
                Return ResourceManager.GetString("NOLADE21HIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HMS() As String
            Get
                Return ResourceManager.GetString("NOLADE21HMS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HOL() As String
            Get
                Return ResourceManager.GetString("NOLADE21HOL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HRZ() As String
            Get
                Return ResourceManager.GetString("NOLADE21HRZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HWS() As String
            Get
                Return ResourceManager.GetString("NOLADE21HWS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21HZB() As String
            Get
                Return ResourceManager.GetString("NOLADE21HZB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21JEL() As String
            Get
                Return ResourceManager.GetString("NOLADE21JEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21KIE() As String
            Get
                Return ResourceManager.GetString("NOLADE21KIE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21KOT() As String
            Get
                Return ResourceManager.GetString("NOLADE21KOT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21LBG() As String
            Get
                Return ResourceManager.GetString("NOLADE21LBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21LBS() As String
            Get
                Return ResourceManager.GetString("NOLADE21LBS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21LSA() As String
            Get
                Return ResourceManager.GetString("NOLADE21LSA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21LWL() As String
            Get
                Return ResourceManager.GetString("NOLADE21LWL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21MDG() As String
            Get
                Return ResourceManager.GetString("NOLADE21MDG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21MEL() As String
            Get
                Return ResourceManager.GetString("NOLADE21MEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21MQU() As String
            Get
                Return ResourceManager.GetString("NOLADE21MQU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21MST() As String
            Get
                Return ResourceManager.GetString("NOLADE21MST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21NBS() As String
            Get
                Return ResourceManager.GetString("NOLADE21NBS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21NIB() As String
            Get
                Return ResourceManager.GetString("NOLADE21NIB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21NOH() As String
            Get
                Return ResourceManager.GetString("NOLADE21NOH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21NOM() As String
            Get
                Return ResourceManager.GetString("NOLADE21NOM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21NOS() As String
            Get
                Return ResourceManager.GetString("NOLADE21NOS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21OHA() As String
            Get
                Return ResourceManager.GetString("NOLADE21OHA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21PCH() As String
            Get
                Return ResourceManager.GetString("NOLADE21PCH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21PEI() As String
            Get
                Return ResourceManager.GetString("NOLADE21PEI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21PLN() As String
            Get
                Return ResourceManager.GetString("NOLADE21PLN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21PMT() As String
            Get
                Return ResourceManager.GetString("NOLADE21PMT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21PSW() As String
            Get
                Return ResourceManager.GetString("NOLADE21PSW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21RDB() As String
            Get
                Return ResourceManager.GetString("NOLADE21RDB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21ROS() As String
            Get
                Return ResourceManager.GetString("NOLADE21ROS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21RUE() As String
            Get
                Return ResourceManager.GetString("NOLADE21RUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21RZB() As String
            Get
                Return ResourceManager.GetString("NOLADE21RZB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SAC() As String
            Get
                Return ResourceManager.GetString("NOLADE21SAC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SAW() As String
            Get
                Return ResourceManager.GetString("NOLADE21SAW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SDL() As String
            Get
                Return ResourceManager.GetString("NOLADE21SDL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SES() As String
            Get
                Return ResourceManager.GetString("NOLADE21SES", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SHG() As String
            Get
                Return ResourceManager.GetString("NOLADE21SHG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SHO() As String
            Get
                Return ResourceManager.GetString("NOLADE21SHO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SNS() As String
            Get
                Return ResourceManager.GetString("NOLADE21SNS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SOL() As String
            Get
                Return ResourceManager.GetString("NOLADE21SOL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SPL() As String
            Get
                Return ResourceManager.GetString("NOLADE21SPL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21STK() As String
            Get
                Return ResourceManager.GetString("NOLADE21STK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21STS() As String
            Get
                Return ResourceManager.GetString("NOLADE21STS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SWB() As String
            Get
                Return ResourceManager.GetString("NOLADE21SWB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21SZG() As String
            Get
                Return ResourceManager.GetString("NOLADE21SZG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21UEL() As String
            Get
                Return ResourceManager.GetString("NOLADE21UEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WAL() As String
            Get
                Return ResourceManager.GetString("NOLADE21WAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WBL() As String
            Get
                Return ResourceManager.GetString("NOLADE21WBL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WEB() As String
            Get
                Return ResourceManager.GetString("NOLADE21WEB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WED() As String
            Get
                Return ResourceManager.GetString("NOLADE21WED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WHO() As String
            Get
                Return ResourceManager.GetString("NOLADE21WHO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WIS() As String
            Get
                Return ResourceManager.GetString("NOLADE21WIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WRN() As String
            Get
                Return ResourceManager.GetString("NOLADE21WRN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WSF() As String
            Get
                Return ResourceManager.GetString("NOLADE21WSF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21WST() As String
            Get
                Return ResourceManager.GetString("NOLADE21WST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE21ZER() As String
            Get
                Return ResourceManager.GetString("NOLADE21ZER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE22XXX() As String
            Get
                Return ResourceManager.GetString("NOLADE22XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOLADE2HXXX() As String
            Get
                Return ResourceManager.GetString("NOLADE2HXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NORSDE51XXX() As String
            Get
                Return ResourceManager.GetString("NORSDE51XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NORSDE71XXX() As String
            Get
                Return ResourceManager.GetString("NORSDE71XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NRWBDEDMMST() As String
            Get
                Return ResourceManager.GetString("NRWBDEDMMST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NRWBDEDMXXX() As String
            Get
                Return ResourceManager.GetString("NRWBDEDMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NTSBDEB1XXX() As String
            Get
                Return ResourceManager.GetString("NTSBDEB1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NZFMDEF1XXX() As String
            Get
                Return ResourceManager.GetString("NZFMDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OASPDE6AXXX() As String
            Get
                Return ResourceManager.GetString("OASPDE6AXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OBKLDEMXXXX() As String
            Get
                Return ResourceManager.GetString("OBKLDEMXXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OLBODEH2700() As String
            Get
                Return ResourceManager.GetString("OLBODEH2700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OLBODEH2XXX() As String
            Get
                Return ResourceManager.GetString("OLBODEH2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OPENDEFFXXX() As String
            Get
                Return ResourceManager.GetString("OPENDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSCBDEH1XXX() As String
            Get
                Return ResourceManager.GetString("OSCBDEH1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81FTL() As String
            Get
                Return ResourceManager.GetString("OSDDDE81FTL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81HDN() As String
            Get
                Return ResourceManager.GetString("OSDDDE81HDN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81HOY() As String
            Get
                Return ResourceManager.GetString("OSDDDE81HOY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81KMZ() As String
            Get
                Return ResourceManager.GetString("OSDDDE81KMZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81PIR() As String
            Get
                Return ResourceManager.GetString("OSDDDE81PIR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81RBG() As String
            Get
                Return ResourceManager.GetString("OSDDDE81RBG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81SEB() As String
            Get
                Return ResourceManager.GetString("OSDDDE81SEB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OSDDDE81XXX() As String
            Get
                Return ResourceManager.GetString("OSDDDE81XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OWHBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("OWHBDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OYAKDE5KXXX() As String
            Get
                Return ResourceManager.GetString("OYAKDE5KXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PAGMDEM1XXX() As String
            Get
                Return ResourceManager.GetString("PAGMDEM1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PANXDEF2XXX() As String
            Get
                Return ResourceManager.GetString("PANXDEF2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PARBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("PARBDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF011() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF012() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF013() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF014() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF015() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF016() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF017() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF018() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF019() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF021() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF022() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF023() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF024() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF025() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF026() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF027() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF028() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF029() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF031() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF032() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF033() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF034() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF035() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF036() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF037() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF038() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF039() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF040() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF041() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF042() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF044() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF045() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF047() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF048() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF049() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF051() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF052() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF053() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF054() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF055() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF056() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF057() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF058() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF059() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF061() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF062() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF063() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF064() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF065() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF068() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF069() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF071() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF072() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF073() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF074() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFF380() As String
            Get
                Return ResourceManager.GetString("PBNKDEFF380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFFDSL() As String
            Get
                Return ResourceManager.GetString("PBNKDEFFDSL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PBNKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("PBNKDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PCBCDEFFXXX() As String
            Get
                Return ResourceManager.GetString("PCBCDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PICTDEFFXXX() As String
            Get
                Return ResourceManager.GetString("PICTDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PLFGDE5AIKB() As String
            Get
                Return ResourceManager.GetString("PLFGDE5AIKB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PLFGDE5AXXX() As String
            Get
                Return ResourceManager.GetString("PLFGDE5AXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PLUMDE29XXX() As String
            Get
                Return ResourceManager.GetString("PLUMDE29XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PNTADEBBXXX() As String
            Get
                Return ResourceManager.GetString("PNTADEBBXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PRCBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("PRCBDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PSADDEF1XXX() As String
            Get
                Return ResourceManager.GetString("PSADDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PULSDE5WXXX() As String
            Get
                Return ResourceManager.GetString("PULSDE5WXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PULSDEDDXXX() As String
            Get
                Return ResourceManager.GetString("PULSDEDDXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PZHSDE66XXX() As String
            Get
                Return ResourceManager.GetString("PZHSDE66XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QNTODEB2XXX() As String
            Get
                Return ResourceManager.GetString("QNTODEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QUBADE71XXX() As String
            Get
                Return ResourceManager.GetString("QUBADE71XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QUBKDEBBXXX() As String
            Get
                Return ResourceManager.GetString("QUBKDEBBXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RABODEFFTAR() As String
            Get
                Return ResourceManager.GetString("RABODEFFTAR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RABODEFFXXX() As String
            Get
                Return ResourceManager.GetString("RABODEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RAISDEFFXXX() As String
            Get
                Return ResourceManager.GetString("RAISDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RBAGDEF1CMI() As String
            Get
                Return ResourceManager.GetString("RBAGDEF1CMI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RBAGDEF1XXX() As String
            Get
                Return ResourceManager.GetString("RBAGDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RBMFDEF1XXX() As String
            Get
                Return ResourceManager.GetString("RBMFDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RCIDDE3NPAY() As String
            Get
                Return ResourceManager.GetString("RCIDDE3NPAY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RCIDDE3NXXX() As String
            Get
                Return ResourceManager.GetString("RCIDDE3NXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REBMDE7CXXX() As String
            Get
                Return ResourceManager.GetString("REBMDE7CXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REBMDEMM555() As String
            Get
                Return ResourceManager.GetString("REBMDEMM555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REBMDEMMSCA() As String
            Get
                Return ResourceManager.GetString("REBMDEMMSCA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REBMDEMMXXX() As String
            Get
                Return ResourceManager.GetString("REBMDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REVODEB2XXX() As String
            Get
                Return ResourceManager.GetString("REVODEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RZOODE77050() As String
            Get
                Return ResourceManager.GetString("RZOODE77050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RZOODE77XXX() As String
            Get
                Return ResourceManager.GetString("RZOODE77XXX", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
