Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DEUTDEDB624() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB624", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB626() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB626", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB627() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB627", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB628() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB629() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB629", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB630() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB630", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB631() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB631", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB632() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB632", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB633() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB633", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB634() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB634", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB635() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB636() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB636", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB637() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB637", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB638() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB638", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB639() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB639", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB640() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB640", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB641() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB641", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB642() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB643() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB643", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB644() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB645() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB645", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB646() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB646", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB647() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB647", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB648() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB648", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB649() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB649", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB650() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB651() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB652() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB652", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB653() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB653", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB654() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB654", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB655() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB657() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB657", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB658() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB659() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB660() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB661() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB662() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB662", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB663() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB663", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB664() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB664", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB665() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB665", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB666() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB666", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB667() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB667", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB669() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB669", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB670() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB670", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB671() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB671", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB672() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB672", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB673() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB674() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB675() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB676() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB676", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB677() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB677", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB678() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB678", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB679() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB679", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB680() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB680", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB681() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB681", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB682() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB682", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB683() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB683", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB684() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB685() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB686() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB686", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB687() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB687", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB688() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB688", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB689() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB689", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB690() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB691() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB692() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB692", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB693() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB694() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB694", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB696() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB697() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB697", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB698() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB698", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB699() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB700() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB701() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB702() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB703() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB704() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB705() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB706() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB707() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB708() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB709() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB710() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB711() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB712() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB712", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB713() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB713", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB714() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB714", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB715() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB715", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB716() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB717() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB717", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB720() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB720", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB721() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB721", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB722() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB723() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB723", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB724() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB725() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB725", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB726() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB726", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB727() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB727", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB728() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB729() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB729", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB733() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB734() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB734", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB735() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB736() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB736", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB737() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB741() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB750() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB750", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB751() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB751", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB752() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB752", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB760() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB761() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB761", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB762() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB762", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB763() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB763", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB764() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB764", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB765() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB765", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB766() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB766", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB767() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB767", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB768() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB768", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB769() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB769", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB771() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB771", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB772() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB772", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB773() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB773", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB774() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB774", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB783() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB783", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB790() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB790", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB791() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB791", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB792() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB792", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB795() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB795", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB796() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB796", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB801() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB802() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB803() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB803", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB804() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB804", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB806() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB806", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB811() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB811", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB812() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB812", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB814() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB814", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB815() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB815", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB816() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB817() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB817", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB818() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB818", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB819() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB819", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB820() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB820", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB821() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB821", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB822() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB822", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB823() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB823", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB824() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB824", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB825() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB825", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB827() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB827", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB828() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB828", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB829() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB829", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB830() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB830", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB831() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB831", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB832() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB832", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB833() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB833", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB835() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB835", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB836() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB836", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB840() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB840", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB841() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB841", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB842() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB843() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB844() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB844", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB845() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB845", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB846() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB846", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB847() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB847", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB848() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB848", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB849() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB849", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB850() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB850", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB851() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB851", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB860() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB860", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB861() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB861", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB862() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB862", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB863() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB863", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB864() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB864", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB865() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB865", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB866() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB866", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB867() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB867", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB868() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB868", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB869() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB869", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB870() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB870", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB871() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB871", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB872() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB872", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB873() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB873", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB874() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB874", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB875() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB875", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB876() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB876", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB877() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB877", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB878() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB878", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB879() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB879", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB880() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB880", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB881() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB881", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB882() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB882", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB883() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB883", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB884() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB884", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB885() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB885", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB886() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB886", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB887() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB887", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB888() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB888", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB889() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB889", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB890() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB890", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB891() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB891", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB892() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB892", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB893() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB893", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB894() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB894", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB895() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB895", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB896() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB896", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB897() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB897", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB898() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB898", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB899() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB899", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB900() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB901() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB901", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB902() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB902", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB903() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB903", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB905() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB906() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB907() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB908() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB909() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB909", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB910() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB921() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB922() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB923() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB924() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB925() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB926() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB926", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
