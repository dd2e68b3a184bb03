Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRESDEFF733() As String
            Get
                Return ResourceManager.GetString("DRESDEFF733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF734() As String
            Get
                Return ResourceManager.GetString("DRESDEFF734", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF741() As String
            Get
                Return ResourceManager.GetString("DRESDEFF741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF743() As String
            Get
                Return ResourceManager.GetString("DRESDEFF743", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF750() As String
            Get
                Return ResourceManager.GetString("DRESDEFF750", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF760() As String
            Get
                Return ResourceManager.GetString("DRESDEFF760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF790() As String
            Get
                Return ResourceManager.GetString("DRESDEFF790", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF793() As String
            Get
                Return ResourceManager.GetString("DRESDEFF793", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF795() As String
            Get
                Return ResourceManager.GetString("DRESDEFF795", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF800() As String
            Get
                Return ResourceManager.GetString("DRESDEFF800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF810() As String
            Get
                Return ResourceManager.GetString("DRESDEFF810", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF827() As String
            Get
                Return ResourceManager.GetString("DRESDEFF827", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF830() As String
            Get
                Return ResourceManager.GetString("DRESDEFF830", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF843() As String
            Get
                Return ResourceManager.GetString("DRESDEFF843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF850() As String
            Get
                Return ResourceManager.GetString("DRESDEFF850", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF857() As String
            Get
                Return ResourceManager.GetString("DRESDEFF857", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF860() As String
            Get
                Return ResourceManager.GetString("DRESDEFF860", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF862() As String
            Get
                Return ResourceManager.GetString("DRESDEFF862", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF867() As String
            Get
                Return ResourceManager.GetString("DRESDEFF867", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFF870() As String
            Get
                Return ResourceManager.GetString("DRESDEFF870", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFAGI() As String
            Get
                Return ResourceManager.GetString("DRESDEFFAGI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFAVB() As String
            Get
                Return ResourceManager.GetString("DRESDEFFAVB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFBFC() As String
            Get
                Return ResourceManager.GetString("DRESDEFFBFC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFBSP() As String
            Get
                Return ResourceManager.GetString("DRESDEFFBSP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFFCO() As String
            Get
                Return ResourceManager.GetString("DRESDEFFFCO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI01() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI02() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI03() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI04() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI04", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI05() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI06() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI07() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI08() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI09() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI09", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI10() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI11() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI11", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI12() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI12", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI13() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI13", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI14() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI14", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI15() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI15", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI16() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI16", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI17() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI17", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI18() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI18", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI19() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI19", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI20() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI20", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI21() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI22() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI22", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI23() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI23", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI24() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI24", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI25() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI25", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI26() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI26", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI27() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI27", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI28() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI28", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI29() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI29", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI30() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI30", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI31() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI31", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI32() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI32", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI33() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI33", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI34() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI34", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI36() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI36", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI37() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI37", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI38() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI38", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI39() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI39", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI40() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI40", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI41() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI41", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI42() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI42", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI44() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI44", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI45() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI45", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI46() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI46", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI47() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI47", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI49() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI49", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI50() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI50", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI51() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI51", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI53() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI53", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI54() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI54", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI55() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI55", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI56() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI56", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI57() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI57", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI58() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI58", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI59() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI59", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI60() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI60", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI61() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI61", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI62() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI62", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI63() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI63", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI64() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI64", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI65() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI65", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI66() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI66", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI67() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI67", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI68() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI68", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI69() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI69", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI70() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI70", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI71() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI71", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI72() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI72", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI73() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI73", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI74() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI74", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI75() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI75", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI76() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI76", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI77() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI77", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI78() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI78", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI79() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI79", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI80() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI80", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI81() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI81", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI82() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI82", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI83() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI83", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI84() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI84", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI85() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI85", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI86() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI86", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI87() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI87", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI88() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI88", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI89() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI89", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI90() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI90", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI91() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI91", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI92() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI92", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI93() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI93", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI94() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI94", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI95() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI95", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI96() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI96", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI97() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI97", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI98() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI98", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFI99() As String
            Get
                Return ResourceManager.GetString("DRESDEFFI99", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ01() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ02() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ03() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ04() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ04", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ05() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ06() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ07() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ08() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ09() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ09", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ10() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ11() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ11", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ12() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ12", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ13() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ13", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ14() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ14", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ15() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ15", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ16() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ16", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ17() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ17", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ18() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ18", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ19() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ19", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ20() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ20", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ21() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ22() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ22", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ23() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ23", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ24() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ24", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ25() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ25", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ26() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ26", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ27() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ27", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ28() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ28", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ29() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ29", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ30() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ30", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ31() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ31", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ32() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ32", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ33() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ33", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ34() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ34", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ35() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ35", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ36() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ36", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFJ37() As String
            Get
                Return ResourceManager.GetString("DRESDEFFJ37", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFLDG() As String
            Get
                Return ResourceManager.GetString("DRESDEFFLDG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFMBP() As String
            Get
                Return ResourceManager.GetString("DRESDEFFMBP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRESDEFFXXX() As String
            Get
                Return ResourceManager.GetString("DRESDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DTABDED1AUS() As String
            Get
                Return ResourceManager.GetString("DTABDED1AUS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DTABDED1XXX() As String
            Get
                Return ResourceManager.GetString("DTABDED1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DUISDE33XXX() As String
            Get
                Return ResourceManager.GetString("DUISDE33XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DUSSDEDDXXX() As String
            Get
                Return ResourceManager.GetString("DUSSDEDDXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DWPBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("DWPBDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DZBMDEF1XXX() As String
            Get
                Return ResourceManager.GetString("DZBMDEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EBSGDEMXXXX() As String
            Get
                Return ResourceManager.GetString("EBSGDEMXXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ECBKDE21XXX() As String
            Get
                Return ResourceManager.GetString("ECBKDE21XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EDEKDEHHXXX() As String
            Get
                Return ResourceManager.GetString("EDEKDEHHXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EFSGDEM1XXX() As String
            Get
                Return ResourceManager.GetString("EFSGDEM1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EIEGDEB1XXX() As String
            Get
                Return ResourceManager.GetString("EIEGDEB1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EIHBDEHHXXX() As String
            Get
                Return ResourceManager.GetString("EIHBDEHHXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ELGEDES1XXX() As String
            Get
                Return ResourceManager.GetString("ELGEDES1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ERFBDE8EXXX() As String
            Get
                Return ResourceManager.GetString("ERFBDE8EXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ESBKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ESBKDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ESSEDEFFHAM() As String
            Get
                Return ResourceManager.GetString("ESSEDEFFHAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ESSEDEFFXXX() As String
            Get
                Return ResourceManager.GetString("ESSEDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ESSLDE66XXX() As String
            Get
                Return ResourceManager.GetString("ESSLDE66XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ETRIDE31XXX() As String
            Get
                Return ResourceManager.GetString("ETRIDE31XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FAITDE66XXX() As String
            Get
                Return ResourceManager.GetString("FAITDE66XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FBGADEF1XXX() As String
            Get
                Return ResourceManager.GetString("FBGADEF1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FBHLDEFFXXX() As String
            Get
                Return ResourceManager.GetString("FBHLDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FCBKDEFFXXX() As String
            Get
                Return ResourceManager.GetString("FCBKDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FDBADE3KXXX() As String
            Get
                Return ResourceManager.GetString("FDBADE3KXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FDBADE8FXXX() As String
            Get
                Return ResourceManager.GetString("FDBADE8FXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FDDODEMMXXX() As String
            Get
                Return ResourceManager.GetString("FDDODEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FFBKDEFFKRN() As String
            Get
                Return ResourceManager.GetString("FFBKDEFFKRN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FFBKDEFFTHK() As String
            Get
                Return ResourceManager.GetString("FFBKDEFFTHK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FFVBDEFFXXX() As String
            Get
                Return ResourceManager.GetString("FFVBDEFFXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FLESDEMMXXX() As String
            Get
                Return ResourceManager.GetString("FLESDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FLGMDE77XXX() As String
            Get
                Return ResourceManager.GetString("FLGMDE77XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FMBKDEMMXXX() As String
            Get
                Return ResourceManager.GetString("FMBKDEMMXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FNOMDEB2XXX() As String
            Get
                Return ResourceManager.GetString("FNOMDEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FODBDE77XXX() As String
            Get
                Return ResourceManager.GetString("FODBDE77XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FORTDEH4XXX() As String
            Get
                Return ResourceManager.GetString("FORTDEH4XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FPEGDEB2XXX() As String
            Get
                Return ResourceManager.GetString("FPEGDEB2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FRSPDE66XXX() As String
            Get
                Return ResourceManager.GetString("FRSPDE66XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FTSBDEFAXXX() As String
            Get
                Return ResourceManager.GetString("FTSBDEFAXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FUBKDE71MUC() As String
            Get
                Return ResourceManager.GetString("FUBKDE71MUC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FUBKDE71XXX() As String
            Get
                Return ResourceManager.GetString("FUBKDE71XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FUCEDE77XXX() As String
            Get
                Return ResourceManager.GetString("FUCEDE77XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FXBBDEM2XXX() As String
            Get
                Return ResourceManager.GetString("FXBBDEM2XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GABLDE71XXX() As String
            Get
                Return ResourceManager.GetString("GABLDE71XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GAKDDEM1XXX() As String
            Get
                Return ResourceManager.GetString("GAKDDEM1XXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51ABH() As String
            Get
                Return ResourceManager.GetString("GENODE51ABH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51ABO() As String
            Get
                Return ResourceManager.GetString("GENODE51ABO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51ABT() As String
            Get
                Return ResourceManager.GetString("GENODE51ABT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51AGR() As String
            Get
                Return ResourceManager.GetString("GENODE51AGR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51AHM() As String
            Get
                Return ResourceManager.GetString("GENODE51AHM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51ALS() As String
            Get
                Return ResourceManager.GetString("GENODE51ALS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51ARZ() As String
            Get
                Return ResourceManager.GetString("GENODE51ARZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BEC() As String
            Get
                Return ResourceManager.GetString("GENODE51BEC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BEX() As String
            Get
                Return ResourceManager.GetString("GENODE51BEX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BH1() As String
            Get
                Return ResourceManager.GetString("GENODE51BH1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BH2() As String
            Get
                Return ResourceManager.GetString("GENODE51BH2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BHE() As String
            Get
                Return ResourceManager.GetString("GENODE51BHE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BIK() As String
            Get
                Return ResourceManager.GetString("GENODE51BIK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BIV() As String
            Get
                Return ResourceManager.GetString("GENODE51BIV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BKZ() As String
            Get
                Return ResourceManager.GetString("GENODE51BKZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BUD() As String
            Get
                Return ResourceManager.GetString("GENODE51BUD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BUE() As String
            Get
                Return ResourceManager.GetString("GENODE51BUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51BUT() As String
            Get
                Return ResourceManager.GetString("GENODE51BUT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51CRO() As String
            Get
                Return ResourceManager.GetString("GENODE51CRO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GENODE51DAA() As String
            Get
                Return ResourceManager.GetString("GENODE51DAA", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
