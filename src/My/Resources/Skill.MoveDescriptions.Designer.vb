Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class Skill

        Friend Shared ReadOnly Property Skill_Des_277() As String
            Get
                Return ResourceManager.GetString("Skill_Des_277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_278() As String
            Get
                Return ResourceManager.GetString("Skill_Des_278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_279() As String
            Get
                Return ResourceManager.GetString("Skill_Des_279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_28() As String
            Get
                Return ResourceManager.GetString("Skill_Des_28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_280() As String
            Get
                Return ResourceManager.GetString("Skill_Des_280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_281() As String
            Get
                Return ResourceManager.GetString("Skill_Des_281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_282() As String
            Get
                Return ResourceManager.GetString("Skill_Des_282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_283() As String
            Get
                Return ResourceManager.GetString("Skill_Des_283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_284() As String
            Get
                Return ResourceManager.GetString("Skill_Des_284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_285() As String
            Get
                Return ResourceManager.GetString("Skill_Des_285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_286() As String
            Get
                Return ResourceManager.GetString("Skill_Des_286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_287() As String
            Get
                Return ResourceManager.GetString("Skill_Des_287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_288() As String
            Get
                Return ResourceManager.GetString("Skill_Des_288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_289() As String
            Get
                Return ResourceManager.GetString("Skill_Des_289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_29() As String
            Get
                Return ResourceManager.GetString("Skill_Des_29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_290() As String
            Get
                Return ResourceManager.GetString("Skill_Des_290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_291() As String
            Get
                Return ResourceManager.GetString("Skill_Des_291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_292() As String
            Get
                Return ResourceManager.GetString("Skill_Des_292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_293() As String
            Get
                Return ResourceManager.GetString("Skill_Des_293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_294() As String
            Get
                Return ResourceManager.GetString("Skill_Des_294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_295() As String
            Get
                Return ResourceManager.GetString("Skill_Des_295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_296() As String
            Get
                Return ResourceManager.GetString("Skill_Des_296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_297() As String
            Get
                Return ResourceManager.GetString("Skill_Des_297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_298() As String
            Get
                Return ResourceManager.GetString("Skill_Des_298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_299() As String
            Get
                Return ResourceManager.GetString("Skill_Des_299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_3() As String
            Get
                Return ResourceManager.GetString("Skill_Des_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_30() As String
            Get
                Return ResourceManager.GetString("Skill_Des_30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_300() As String
            Get
                Return ResourceManager.GetString("Skill_Des_300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_301() As String
            Get
                Return ResourceManager.GetString("Skill_Des_301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_302() As String
            Get
                Return ResourceManager.GetString("Skill_Des_302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_303() As String
            Get
                Return ResourceManager.GetString("Skill_Des_303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_304() As String
            Get
                Return ResourceManager.GetString("Skill_Des_304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_305() As String
            Get
                Return ResourceManager.GetString("Skill_Des_305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_306() As String
            Get
                Return ResourceManager.GetString("Skill_Des_306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_307() As String
            Get
                Return ResourceManager.GetString("Skill_Des_307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_308() As String
            Get
                Return ResourceManager.GetString("Skill_Des_308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_309() As String
            Get
                Return ResourceManager.GetString("Skill_Des_309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_31() As String
            Get
                Return ResourceManager.GetString("Skill_Des_31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_310() As String
            Get
                Return ResourceManager.GetString("Skill_Des_310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_311() As String
            Get
                Return ResourceManager.GetString("Skill_Des_311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_312() As String
            Get
                Return ResourceManager.GetString("Skill_Des_312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_313() As String
            Get
                Return ResourceManager.GetString("Skill_Des_313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_314() As String
            Get
                Return ResourceManager.GetString("Skill_Des_314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_315() As String
            Get
                Return ResourceManager.GetString("Skill_Des_315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_316() As String
            Get
                Return ResourceManager.GetString("Skill_Des_316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_317() As String
            Get
                Return ResourceManager.GetString("Skill_Des_317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_318() As String
            Get
                Return ResourceManager.GetString("Skill_Des_318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_319() As String
            Get
                Return ResourceManager.GetString("Skill_Des_319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_32() As String
            Get
                Return ResourceManager.GetString("Skill_Des_32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_320() As String
            Get
                Return ResourceManager.GetString("Skill_Des_320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_321() As String
            Get
                Return ResourceManager.GetString("Skill_Des_321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_322() As String
            Get
                Return ResourceManager.GetString("Skill_Des_322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_323() As String
            Get
                Return ResourceManager.GetString("Skill_Des_323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_324() As String
            Get
                Return ResourceManager.GetString("Skill_Des_324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_325() As String
            Get
                Return ResourceManager.GetString("Skill_Des_325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_326() As String
            Get
                Return ResourceManager.GetString("Skill_Des_326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_327() As String
            Get
                Return ResourceManager.GetString("Skill_Des_327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_328() As String
            Get
                Return ResourceManager.GetString("Skill_Des_328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_329() As String
            Get
                Return ResourceManager.GetString("Skill_Des_329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_33() As String
            Get
                Return ResourceManager.GetString("Skill_Des_33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_330() As String
            Get
                Return ResourceManager.GetString("Skill_Des_330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_331() As String
            Get
                Return ResourceManager.GetString("Skill_Des_331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_332() As String
            Get
                Return ResourceManager.GetString("Skill_Des_332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_333() As String
            Get
                Return ResourceManager.GetString("Skill_Des_333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_334() As String
            Get
                Return ResourceManager.GetString("Skill_Des_334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_335() As String
            Get
                Return ResourceManager.GetString("Skill_Des_335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_336() As String
            Get
                Return ResourceManager.GetString("Skill_Des_336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_337() As String
            Get
                Return ResourceManager.GetString("Skill_Des_337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_338() As String
            Get
                Return ResourceManager.GetString("Skill_Des_338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_339() As String
            Get
                Return ResourceManager.GetString("Skill_Des_339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_34() As String
            Get
                Return ResourceManager.GetString("Skill_Des_34", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_340() As String
            Get
                Return ResourceManager.GetString("Skill_Des_340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_341() As String
            Get
                Return ResourceManager.GetString("Skill_Des_341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_342() As String
            Get
                Return ResourceManager.GetString("Skill_Des_342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_343() As String
            Get
                Return ResourceManager.GetString("Skill_Des_343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_344() As String
            Get
                Return ResourceManager.GetString("Skill_Des_344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_345() As String
            Get
                Return ResourceManager.GetString("Skill_Des_345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_346() As String
            Get
                Return ResourceManager.GetString("Skill_Des_346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_347() As String
            Get
                Return ResourceManager.GetString("Skill_Des_347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_348() As String
            Get
                Return ResourceManager.GetString("Skill_Des_348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_349() As String
            Get
                Return ResourceManager.GetString("Skill_Des_349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_35() As String
            Get
                Return ResourceManager.GetString("Skill_Des_35", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_350() As String
            Get
                Return ResourceManager.GetString("Skill_Des_350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_351() As String
            Get
                Return ResourceManager.GetString("Skill_Des_351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_352() As String
            Get
                Return ResourceManager.GetString("Skill_Des_352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_353() As String
            Get
                Return ResourceManager.GetString("Skill_Des_353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_354() As String
            Get
                Return ResourceManager.GetString("Skill_Des_354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_355() As String
            Get
                Return ResourceManager.GetString("Skill_Des_355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_356() As String
            Get
                Return ResourceManager.GetString("Skill_Des_356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_357() As String
            Get
                Return ResourceManager.GetString("Skill_Des_357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_358() As String
            Get
                Return ResourceManager.GetString("Skill_Des_358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_359() As String
            Get
                Return ResourceManager.GetString("Skill_Des_359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_36() As String
            Get
                Return ResourceManager.GetString("Skill_Des_36", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_360() As String
            Get
                Return ResourceManager.GetString("Skill_Des_360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_361() As String
            Get
                Return ResourceManager.GetString("Skill_Des_361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_362() As String
            Get
                Return ResourceManager.GetString("Skill_Des_362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_363() As String
            Get
                Return ResourceManager.GetString("Skill_Des_363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_364() As String
            Get
                Return ResourceManager.GetString("Skill_Des_364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_365() As String
            Get
                Return ResourceManager.GetString("Skill_Des_365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_366() As String
            Get
                Return ResourceManager.GetString("Skill_Des_366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_367() As String
            Get
                Return ResourceManager.GetString("Skill_Des_367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_368() As String
            Get
                Return ResourceManager.GetString("Skill_Des_368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_369() As String
            Get
                Return ResourceManager.GetString("Skill_Des_369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_37() As String
            Get
                Return ResourceManager.GetString("Skill_Des_37", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_370() As String
            Get
                Return ResourceManager.GetString("Skill_Des_370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_371() As String
            Get
                Return ResourceManager.GetString("Skill_Des_371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_372() As String
            Get
                Return ResourceManager.GetString("Skill_Des_372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_373() As String
            Get
                Return ResourceManager.GetString("Skill_Des_373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_374() As String
            Get
                Return ResourceManager.GetString("Skill_Des_374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_375() As String
            Get
                Return ResourceManager.GetString("Skill_Des_375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_376() As String
            Get
                Return ResourceManager.GetString("Skill_Des_376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_377() As String
            Get
                Return ResourceManager.GetString("Skill_Des_377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_378() As String
            Get
                Return ResourceManager.GetString("Skill_Des_378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_379() As String
            Get
                Return ResourceManager.GetString("Skill_Des_379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_38() As String
            Get
                Return ResourceManager.GetString("Skill_Des_38", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_380() As String
            Get
                Return ResourceManager.GetString("Skill_Des_380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_381() As String
            Get
                Return ResourceManager.GetString("Skill_Des_381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_382() As String
            Get
                Return ResourceManager.GetString("Skill_Des_382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_383() As String
            Get
                Return ResourceManager.GetString("Skill_Des_383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_384() As String
            Get
                Return ResourceManager.GetString("Skill_Des_384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_385() As String
            Get
                Return ResourceManager.GetString("Skill_Des_385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_386() As String
            Get
                Return ResourceManager.GetString("Skill_Des_386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_387() As String
            Get
                Return ResourceManager.GetString("Skill_Des_387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_388() As String
            Get
                Return ResourceManager.GetString("Skill_Des_388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_389() As String
            Get
                Return ResourceManager.GetString("Skill_Des_389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_39() As String
            Get
                Return ResourceManager.GetString("Skill_Des_39", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_390() As String
            Get
                Return ResourceManager.GetString("Skill_Des_390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_391() As String
            Get
                Return ResourceManager.GetString("Skill_Des_391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_392() As String
            Get
                Return ResourceManager.GetString("Skill_Des_392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_393() As String
            Get
                Return ResourceManager.GetString("Skill_Des_393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_394() As String
            Get
                Return ResourceManager.GetString("Skill_Des_394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_395() As String
            Get
                Return ResourceManager.GetString("Skill_Des_395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_396() As String
            Get
                Return ResourceManager.GetString("Skill_Des_396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_397() As String
            Get
                Return ResourceManager.GetString("Skill_Des_397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_398() As String
            Get
                Return ResourceManager.GetString("Skill_Des_398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_399() As String
            Get
                Return ResourceManager.GetString("Skill_Des_399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_4() As String
            Get
                Return ResourceManager.GetString("Skill_Des_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_40() As String
            Get
                Return ResourceManager.GetString("Skill_Des_40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_400() As String
            Get
                Return ResourceManager.GetString("Skill_Des_400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_401() As String
            Get
                Return ResourceManager.GetString("Skill_Des_401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_402() As String
            Get
                Return ResourceManager.GetString("Skill_Des_402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_403() As String
            Get
                Return ResourceManager.GetString("Skill_Des_403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_404() As String
            Get
                Return ResourceManager.GetString("Skill_Des_404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_405() As String
            Get
                Return ResourceManager.GetString("Skill_Des_405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_406() As String
            Get
                Return ResourceManager.GetString("Skill_Des_406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_407() As String
            Get
                Return ResourceManager.GetString("Skill_Des_407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_408() As String
            Get
                Return ResourceManager.GetString("Skill_Des_408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_409() As String
            Get
                Return ResourceManager.GetString("Skill_Des_409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_41() As String
            Get
                Return ResourceManager.GetString("Skill_Des_41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_410() As String
            Get
                Return ResourceManager.GetString("Skill_Des_410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_411() As String
            Get
                Return ResourceManager.GetString("Skill_Des_411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_412() As String
            Get
                Return ResourceManager.GetString("Skill_Des_412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_413() As String
            Get
                Return ResourceManager.GetString("Skill_Des_413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_414() As String
            Get
                Return ResourceManager.GetString("Skill_Des_414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_415() As String
            Get
                Return ResourceManager.GetString("Skill_Des_415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_416() As String
            Get
                Return ResourceManager.GetString("Skill_Des_416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_417() As String
            Get
                Return ResourceManager.GetString("Skill_Des_417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_418() As String
            Get
                Return ResourceManager.GetString("Skill_Des_418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_419() As String
            Get
                Return ResourceManager.GetString("Skill_Des_419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_42() As String
            Get
                Return ResourceManager.GetString("Skill_Des_42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_420() As String
            Get
                Return ResourceManager.GetString("Skill_Des_420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_421() As String
            Get
                Return ResourceManager.GetString("Skill_Des_421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_422() As String
            Get
                Return ResourceManager.GetString("Skill_Des_422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_423() As String
            Get
                Return ResourceManager.GetString("Skill_Des_423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_424() As String
            Get
                Return ResourceManager.GetString("Skill_Des_424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_425() As String
            Get
                Return ResourceManager.GetString("Skill_Des_425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_426() As String
            Get
                Return ResourceManager.GetString("Skill_Des_426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_427() As String
            Get
                Return ResourceManager.GetString("Skill_Des_427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_428() As String
            Get
                Return ResourceManager.GetString("Skill_Des_428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_429() As String
            Get
                Return ResourceManager.GetString("Skill_Des_429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_43() As String
            Get
                Return ResourceManager.GetString("Skill_Des_43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_430() As String
            Get
                Return ResourceManager.GetString("Skill_Des_430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_431() As String
            Get
                Return ResourceManager.GetString("Skill_Des_431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_432() As String
            Get
                Return ResourceManager.GetString("Skill_Des_432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_433() As String
            Get
                Return ResourceManager.GetString("Skill_Des_433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_434() As String
            Get
                Return ResourceManager.GetString("Skill_Des_434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_435() As String
            Get
                Return ResourceManager.GetString("Skill_Des_435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_436() As String
            Get
                Return ResourceManager.GetString("Skill_Des_436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_437() As String
            Get
                Return ResourceManager.GetString("Skill_Des_437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_438() As String
            Get
                Return ResourceManager.GetString("Skill_Des_438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_439() As String
            Get
                Return ResourceManager.GetString("Skill_Des_439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_44() As String
            Get
                Return ResourceManager.GetString("Skill_Des_44", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_440() As String
            Get
                Return ResourceManager.GetString("Skill_Des_440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_441() As String
            Get
                Return ResourceManager.GetString("Skill_Des_441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_442() As String
            Get
                Return ResourceManager.GetString("Skill_Des_442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_443() As String
            Get
                Return ResourceManager.GetString("Skill_Des_443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_444() As String
            Get
                Return ResourceManager.GetString("Skill_Des_444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_445() As String
            Get
                Return ResourceManager.GetString("Skill_Des_445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_446() As String
            Get
                Return ResourceManager.GetString("Skill_Des_446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_447() As String
            Get
                Return ResourceManager.GetString("Skill_Des_447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_448() As String
            Get
                Return ResourceManager.GetString("Skill_Des_448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_449() As String
            Get
                Return ResourceManager.GetString("Skill_Des_449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_45() As String
            Get
                Return ResourceManager.GetString("Skill_Des_45", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_450() As String
            Get
                Return ResourceManager.GetString("Skill_Des_450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_451() As String
            Get
                Return ResourceManager.GetString("Skill_Des_451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_452() As String
            Get
                Return ResourceManager.GetString("Skill_Des_452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_453() As String
            Get
                Return ResourceManager.GetString("Skill_Des_453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_454() As String
            Get
                Return ResourceManager.GetString("Skill_Des_454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_455() As String
            Get
                Return ResourceManager.GetString("Skill_Des_455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_456() As String
            Get
                Return ResourceManager.GetString("Skill_Des_456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_457() As String
            Get
                Return ResourceManager.GetString("Skill_Des_457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_458() As String
            Get
                Return ResourceManager.GetString("Skill_Des_458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_459() As String
            Get
                Return ResourceManager.GetString("Skill_Des_459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_46() As String
            Get
                Return ResourceManager.GetString("Skill_Des_46", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_460() As String
            Get
                Return ResourceManager.GetString("Skill_Des_460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_461() As String
            Get
                Return ResourceManager.GetString("Skill_Des_461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_462() As String
            Get
                Return ResourceManager.GetString("Skill_Des_462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_463() As String
            Get
                Return ResourceManager.GetString("Skill_Des_463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_464() As String
            Get
                Return ResourceManager.GetString("Skill_Des_464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_465() As String
            Get
                Return ResourceManager.GetString("Skill_Des_465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_466() As String
            Get
                Return ResourceManager.GetString("Skill_Des_466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_467() As String
            Get
                Return ResourceManager.GetString("Skill_Des_467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_47() As String
            Get
                Return ResourceManager.GetString("Skill_Des_47", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_48() As String
            Get
                Return ResourceManager.GetString("Skill_Des_48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_49() As String
            Get
                Return ResourceManager.GetString("Skill_Des_49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_5() As String
            Get
                Return ResourceManager.GetString("Skill_Des_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_50() As String
            Get
                Return ResourceManager.GetString("Skill_Des_50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_51() As String
            Get
                Return ResourceManager.GetString("Skill_Des_51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_52() As String
            Get
                Return ResourceManager.GetString("Skill_Des_52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_53() As String
            Get
                Return ResourceManager.GetString("Skill_Des_53", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_54() As String
            Get
                Return ResourceManager.GetString("Skill_Des_54", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_55() As String
            Get
                Return ResourceManager.GetString("Skill_Des_55", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_56() As String
            Get
                Return ResourceManager.GetString("Skill_Des_56", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_57() As String
            Get
                Return ResourceManager.GetString("Skill_Des_57", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_58() As String
            Get
                Return ResourceManager.GetString("Skill_Des_58", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_59() As String
            Get
                Return ResourceManager.GetString("Skill_Des_59", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_6() As String
            Get
                Return ResourceManager.GetString("Skill_Des_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_60() As String
            Get
                Return ResourceManager.GetString("Skill_Des_60", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_61() As String
            Get
                Return ResourceManager.GetString("Skill_Des_61", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_62() As String
            Get
                Return ResourceManager.GetString("Skill_Des_62", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_63() As String
            Get
                Return ResourceManager.GetString("Skill_Des_63", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_64() As String
            Get
                Return ResourceManager.GetString("Skill_Des_64", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_65() As String
            Get
                Return ResourceManager.GetString("Skill_Des_65", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_66() As String
            Get
                Return ResourceManager.GetString("Skill_Des_66", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_67() As String
            Get
                Return ResourceManager.GetString("Skill_Des_67", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
