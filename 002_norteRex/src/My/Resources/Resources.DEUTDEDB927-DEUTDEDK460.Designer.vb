Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DEUTDEDB927() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB928() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB929() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB930() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB931() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB932() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB932", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB933() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB933", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB934() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB934", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB936() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB936", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB938() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB938", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB939() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB940() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB940", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB941() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB941", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB942() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB942", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB943() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB943", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB944() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB944", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB945() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB945", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB946() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB946", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB947() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB947", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB948() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB948", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB949() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB949", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB950() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB950", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB951() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB951", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB952() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB952", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB953() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB953", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB954() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB954", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB955() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB955", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB956() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB956", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB957() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB957", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB958() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB958", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB959() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB959", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB960() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB960", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB961() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB961", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB962() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB962", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB963() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB963", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB964() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB964", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB965() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB965", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB966() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB966", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB967() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB967", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB968() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB968", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB969() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB969", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB970() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB970", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB971() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB971", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB973() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB973", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB974() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB974", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB975() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB975", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB976() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB976", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB977() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB977", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB978() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB978", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB980() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB980", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB981() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB981", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB982() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB982", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB983() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB983", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB984() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB984", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB985() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB985", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB986() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB986", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB987() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB987", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB988() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB988", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB990() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDB991() As String
            Get
                Return ResourceManager.GetString("DEUTDEDB991", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBBER() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBBER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBBIE() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBBIE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBBRE() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBBRE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBCHE() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBCHE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBDUE() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBDUE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBERF() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBERF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBESS() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBESS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBEW1() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBEW1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBEW2() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBEW2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBEW3() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBEW3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBEW4() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBEW4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBEW5() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBEW5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBFRA() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBFRA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBFRE() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBFRE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBHAM() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBHAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBHAN() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBHAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBKOE() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBKOE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBLEG() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBLEG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBMAG() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBMAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBMAI() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBMAI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBMAN() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBMAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBMUC() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBMUC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP01() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP02() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP03() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP04() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP04", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP05() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP06() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP07() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP08() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP09() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP09", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP10() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP11() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP11", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP12() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP12", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP13() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP13", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP14() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP14", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP15() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP15", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP16() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP16", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP17() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP17", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP18() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP18", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP19() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP19", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP20() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP20", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP21() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP22() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP22", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP23() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP23", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP24() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP24", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP25() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP25", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP26() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP26", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP27() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP27", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP28() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP28", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP29() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP29", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP30() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP30", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP31() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP31", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP32() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP32", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP33() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP33", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP34() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP34", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP35() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP35", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP36() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP36", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP37() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP37", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBP38() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBP38", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBPAL() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBPAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBROS() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBROS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBSTG() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBSTG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBWUP() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBWUP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDBXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEDBXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD300() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD301() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD302() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD303() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD304() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD304", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD305() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD306() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD307() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD310() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD314() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD315() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD316() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD317() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD318() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD319() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD320() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD321() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD322() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD323() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD323", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD324() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD325() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD326() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD327() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD328() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD329() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDD331() As String
            Get
                Return ResourceManager.GetString("DEUTDEDD331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDDP05() As String
            Get
                Return ResourceManager.GetString("DEUTDEDDP05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDDP06() As String
            Get
                Return ResourceManager.GetString("DEUTDEDDP06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDDXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEDDXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE350() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE351() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE351", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE352() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE352", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE354() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE356() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE356", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE362() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE365() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE384() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE410() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE412() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE420() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE421() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE422() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE423() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE423", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE424() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE425() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE426() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE430() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE431() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE431", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE432() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE432", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE433() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE434() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE440() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE441() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE442() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE443() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE443", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE444() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE447() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE447", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDE448() As String
            Get
                Return ResourceManager.GetString("DEUTDEDE448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDEP07() As String
            Get
                Return ResourceManager.GetString("DEUTDEDEP07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDEXXX() As String
            Get
                Return ResourceManager.GetString("DEUTDEDEXXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK351() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK351", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK352() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK352", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK353() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK354() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK355() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK356() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK356", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK357() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK357", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK358() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK358", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK360() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK370() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK371() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK372() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK373() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK375() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK377() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK377", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK378() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK378", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK379() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK379", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK380() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK384() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK385() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK386() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK387() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK388() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK389() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK389", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK390() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK391() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK391", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK392() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK393() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK394() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK395() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK396() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK397() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK398() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK398", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK399() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK400() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK401() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK402() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK402", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEUTDEDK460() As String
            Get
                Return ResourceManager.GetString("DEUTDEDK460", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
