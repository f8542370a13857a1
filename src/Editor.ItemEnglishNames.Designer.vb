Option Strict On
Option Explicit On

Partial Class Editor

    Friend Shared ReadOnly Property Items_EName_274() As String
        Get
            Return ResourceManager.GetString("Items_EName_274", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_275() As String
        Get
            Return ResourceManager.GetString("Items_EName_275", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_276() As String
        Get
            Return ResourceManager.GetString("Items_EName_276", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_277() As String
        Get
            Return ResourceManager.GetString("Items_EName_277", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_278() As String
        Get
            Return ResourceManager.GetString("Items_EName_278", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_279() As String
        Get
            Return ResourceManager.GetString("Items_EName_279", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_28() As String
        Get
            Return ResourceManager.GetString("Items_EName_28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_280() As String
        Get
            Return ResourceManager.GetString("Items_EName_280", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_281() As String
        Get
            Return ResourceManager.GetString("Items_EName_281", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_282() As String
        Get
            Return ResourceManager.GetString("Items_EName_282", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_283() As String
        Get
            Return ResourceManager.GetString("Items_EName_283", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_284() As String
        Get
            Return ResourceManager.GetString("Items_EName_284", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_285() As String
        Get
            Return ResourceManager.GetString("Items_EName_285", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_286() As String
        Get
            Return ResourceManager.GetString("Items_EName_286", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_287() As String
        Get
            Return ResourceManager.GetString("Items_EName_287", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_288() As String
        Get
            Return ResourceManager.GetString("Items_EName_288", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_289() As String
        Get
            Return ResourceManager.GetString("Items_EName_289", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_29() As String
        Get
            Return ResourceManager.GetString("Items_EName_29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_290() As String
        Get
            Return ResourceManager.GetString("Items_EName_290", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_291() As String
        Get
            Return ResourceManager.GetString("Items_EName_291", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_292() As String
        Get
            Return ResourceManager.GetString("Items_EName_292", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_293() As String
        Get
            Return ResourceManager.GetString("Items_EName_293", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_294() As String
        Get
            Return ResourceManager.GetString("Items_EName_294", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_295() As String
        Get
            Return ResourceManager.GetString("Items_EName_295", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_296() As String
        Get
            Return ResourceManager.GetString("Items_EName_296", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_297() As String
        Get
            Return ResourceManager.GetString("Items_EName_297", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_298() As String
        Get
            Return ResourceManager.GetString("Items_EName_298", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_299() As String
        Get
            Return ResourceManager.GetString("Items_EName_299", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_3() As String
        Get
            Return ResourceManager.GetString("Items_EName_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_30() As String
        Get
            Return ResourceManager.GetString("Items_EName_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_300() As String
        Get
            Return ResourceManager.GetString("Items_EName_300", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_301() As String
        Get
            Return ResourceManager.GetString("Items_EName_301", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_302() As String
        Get
            Return ResourceManager.GetString("Items_EName_302", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_303() As String
        Get
            Return ResourceManager.GetString("Items_EName_303", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_304() As String
        Get
            Return ResourceManager.GetString("Items_EName_304", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_305() As String
        Get
            Return ResourceManager.GetString("Items_EName_305", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_306() As String
        Get
            Return ResourceManager.GetString("Items_EName_306", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_307() As String
        Get
            Return ResourceManager.GetString("Items_EName_307", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_308() As String
        Get
            Return ResourceManager.GetString("Items_EName_308", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_309() As String
        Get
            Return ResourceManager.GetString("Items_EName_309", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_31() As String
        Get
            Return ResourceManager.GetString("Items_EName_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_310() As String
        Get
            Return ResourceManager.GetString("Items_EName_310", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_311() As String
        Get
            Return ResourceManager.GetString("Items_EName_311", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_312() As String
        Get
            Return ResourceManager.GetString("Items_EName_312", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_313() As String
        Get
            Return ResourceManager.GetString("Items_EName_313", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_314() As String
        Get
            Return ResourceManager.GetString("Items_EName_314", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_315() As String
        Get
            Return ResourceManager.GetString("Items_EName_315", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_316() As String
        Get
            Return ResourceManager.GetString("Items_EName_316", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_317() As String
        Get
            Return ResourceManager.GetString("Items_EName_317", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_318() As String
        Get
            Return ResourceManager.GetString("Items_EName_318", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_319() As String
        Get
            Return ResourceManager.GetString("Items_EName_319", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_32() As String
        Get
            Return ResourceManager.GetString("Items_EName_32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_320() As String
        Get
            Return ResourceManager.GetString("Items_EName_320", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_321() As String
        Get
            Return ResourceManager.GetString("Items_EName_321", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_322() As String
        Get
            Return ResourceManager.GetString("Items_EName_322", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_323() As String
        Get
            Return ResourceManager.GetString("Items_EName_323", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_324() As String
        Get
            Return ResourceManager.GetString("Items_EName_324", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_325() As String
        Get
            Return ResourceManager.GetString("Items_EName_325", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_326() As String
        Get
            Return ResourceManager.GetString("Items_EName_326", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_327() As String
        Get
            Return ResourceManager.GetString("Items_EName_327", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_328() As String
        Get
            Return ResourceManager.GetString("Items_EName_328", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_329() As String
        Get
            Return ResourceManager.GetString("Items_EName_329", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_33() As String
        Get
            Return ResourceManager.GetString("Items_EName_33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_330() As String
        Get
            Return ResourceManager.GetString("Items_EName_330", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_331() As String
        Get
            Return ResourceManager.GetString("Items_EName_331", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_332() As String
        Get
            Return ResourceManager.GetString("Items_EName_332", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_333() As String
        Get
            Return ResourceManager.GetString("Items_EName_333", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_334() As String
        Get
            Return ResourceManager.GetString("Items_EName_334", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_335() As String
        Get
            Return ResourceManager.GetString("Items_EName_335", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_336() As String
        Get
            Return ResourceManager.GetString("Items_EName_336", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_337() As String
        Get
            Return ResourceManager.GetString("Items_EName_337", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_338() As String
        Get
            Return ResourceManager.GetString("Items_EName_338", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_339() As String
        Get
            Return ResourceManager.GetString("Items_EName_339", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_34() As String
        Get
            Return ResourceManager.GetString("Items_EName_34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_340() As String
        Get
            Return ResourceManager.GetString("Items_EName_340", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_341() As String
        Get
            Return ResourceManager.GetString("Items_EName_341", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_342() As String
        Get
            Return ResourceManager.GetString("Items_EName_342", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_343() As String
        Get
            Return ResourceManager.GetString("Items_EName_343", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_344() As String
        Get
            Return ResourceManager.GetString("Items_EName_344", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_345() As String
        Get
            Return ResourceManager.GetString("Items_EName_345", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_346() As String
        Get
            Return ResourceManager.GetString("Items_EName_346", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_347() As String
        Get
            Return ResourceManager.GetString("Items_EName_347", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_348() As String
        Get
            Return ResourceManager.GetString("Items_EName_348", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_349() As String
        Get
            Return ResourceManager.GetString("Items_EName_349", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_35() As String
        Get
            Return ResourceManager.GetString("Items_EName_35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_350() As String
        Get
            Return ResourceManager.GetString("Items_EName_350", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_351() As String
        Get
            Return ResourceManager.GetString("Items_EName_351", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_352() As String
        Get
            Return ResourceManager.GetString("Items_EName_352", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_353() As String
        Get
            Return ResourceManager.GetString("Items_EName_353", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_354() As String
        Get
            Return ResourceManager.GetString("Items_EName_354", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_355() As String
        Get
            Return ResourceManager.GetString("Items_EName_355", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_356() As String
        Get
            Return ResourceManager.GetString("Items_EName_356", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_357() As String
        Get
            Return ResourceManager.GetString("Items_EName_357", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_358() As String
        Get
            Return ResourceManager.GetString("Items_EName_358", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_359() As String
        Get
            Return ResourceManager.GetString("Items_EName_359", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_36() As String
        Get
            Return ResourceManager.GetString("Items_EName_36", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_360() As String
        Get
            Return ResourceManager.GetString("Items_EName_360", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_361() As String
        Get
            Return ResourceManager.GetString("Items_EName_361", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_362() As String
        Get
            Return ResourceManager.GetString("Items_EName_362", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_363() As String
        Get
            Return ResourceManager.GetString("Items_EName_363", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_364() As String
        Get
            Return ResourceManager.GetString("Items_EName_364", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_365() As String
        Get
            Return ResourceManager.GetString("Items_EName_365", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_366() As String
        Get
            Return ResourceManager.GetString("Items_EName_366", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_367() As String
        Get
            Return ResourceManager.GetString("Items_EName_367", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_368() As String
        Get
            Return ResourceManager.GetString("Items_EName_368", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_369() As String
        Get
            Return ResourceManager.GetString("Items_EName_369", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_37() As String
        Get
            Return ResourceManager.GetString("Items_EName_37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_370() As String
        Get
            Return ResourceManager.GetString("Items_EName_370", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_371() As String
        Get
            Return ResourceManager.GetString("Items_EName_371", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_372() As String
        Get
            Return ResourceManager.GetString("Items_EName_372", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_373() As String
        Get
            Return ResourceManager.GetString("Items_EName_373", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_374() As String
        Get
            Return ResourceManager.GetString("Items_EName_374", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_375() As String
        Get
            Return ResourceManager.GetString("Items_EName_375", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_376() As String
        Get
            Return ResourceManager.GetString("Items_EName_376", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_377() As String
        Get
            Return ResourceManager.GetString("Items_EName_377", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_378() As String
        Get
            Return ResourceManager.GetString("Items_EName_378", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_379() As String
        Get
            Return ResourceManager.GetString("Items_EName_379", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_38() As String
        Get
            Return ResourceManager.GetString("Items_EName_38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_380() As String
        Get
            Return ResourceManager.GetString("Items_EName_380", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_381() As String
        Get
            Return ResourceManager.GetString("Items_EName_381", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_382() As String
        Get
            Return ResourceManager.GetString("Items_EName_382", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_383() As String
        Get
            Return ResourceManager.GetString("Items_EName_383", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_384() As String
        Get
            Return ResourceManager.GetString("Items_EName_384", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_385() As String
        Get
            Return ResourceManager.GetString("Items_EName_385", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_386() As String
        Get
            Return ResourceManager.GetString("Items_EName_386", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_387() As String
        Get
            Return ResourceManager.GetString("Items_EName_387", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_388() As String
        Get
            Return ResourceManager.GetString("Items_EName_388", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_389() As String
        Get
            Return ResourceManager.GetString("Items_EName_389", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_39() As String
        Get
            Return ResourceManager.GetString("Items_EName_39", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_390() As String
        Get
            Return ResourceManager.GetString("Items_EName_390", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_391() As String
        Get
            Return ResourceManager.GetString("Items_EName_391", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_392() As String
        Get
            Return ResourceManager.GetString("Items_EName_392", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_393() As String
        Get
            Return ResourceManager.GetString("Items_EName_393", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_394() As String
        Get
            Return ResourceManager.GetString("Items_EName_394", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_395() As String
        Get
            Return ResourceManager.GetString("Items_EName_395", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_396() As String
        Get
            Return ResourceManager.GetString("Items_EName_396", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_397() As String
        Get
            Return ResourceManager.GetString("Items_EName_397", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_398() As String
        Get
            Return ResourceManager.GetString("Items_EName_398", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_399() As String
        Get
            Return ResourceManager.GetString("Items_EName_399", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_4() As String
        Get
            Return ResourceManager.GetString("Items_EName_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_40() As String
        Get
            Return ResourceManager.GetString("Items_EName_40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_400() As String
        Get
            Return ResourceManager.GetString("Items_EName_400", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_401() As String
        Get
            Return ResourceManager.GetString("Items_EName_401", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_402() As String
        Get
            Return ResourceManager.GetString("Items_EName_402", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_403() As String
        Get
            Return ResourceManager.GetString("Items_EName_403", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_404() As String
        Get
            Return ResourceManager.GetString("Items_EName_404", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_405() As String
        Get
            Return ResourceManager.GetString("Items_EName_405", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_406() As String
        Get
            Return ResourceManager.GetString("Items_EName_406", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_407() As String
        Get
            Return ResourceManager.GetString("Items_EName_407", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_408() As String
        Get
            Return ResourceManager.GetString("Items_EName_408", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_409() As String
        Get
            Return ResourceManager.GetString("Items_EName_409", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_41() As String
        Get
            Return ResourceManager.GetString("Items_EName_41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_410() As String
        Get
            Return ResourceManager.GetString("Items_EName_410", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_411() As String
        Get
            Return ResourceManager.GetString("Items_EName_411", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_412() As String
        Get
            Return ResourceManager.GetString("Items_EName_412", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_413() As String
        Get
            Return ResourceManager.GetString("Items_EName_413", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_414() As String
        Get
            Return ResourceManager.GetString("Items_EName_414", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_415() As String
        Get
            Return ResourceManager.GetString("Items_EName_415", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_416() As String
        Get
            Return ResourceManager.GetString("Items_EName_416", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_417() As String
        Get
            Return ResourceManager.GetString("Items_EName_417", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_418() As String
        Get
            Return ResourceManager.GetString("Items_EName_418", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_419() As String
        Get
            Return ResourceManager.GetString("Items_EName_419", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_42() As String
        Get
            Return ResourceManager.GetString("Items_EName_42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_420() As String
        Get
            Return ResourceManager.GetString("Items_EName_420", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_421() As String
        Get
            Return ResourceManager.GetString("Items_EName_421", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_422() As String
        Get
            Return ResourceManager.GetString("Items_EName_422", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_423() As String
        Get
            Return ResourceManager.GetString("Items_EName_423", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_424() As String
        Get
            Return ResourceManager.GetString("Items_EName_424", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_425() As String
        Get
            Return ResourceManager.GetString("Items_EName_425", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_426() As String
        Get
            Return ResourceManager.GetString("Items_EName_426", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_427() As String
        Get
            Return ResourceManager.GetString("Items_EName_427", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_428() As String
        Get
            Return ResourceManager.GetString("Items_EName_428", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_429() As String
        Get
            Return ResourceManager.GetString("Items_EName_429", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_43() As String
        Get
            Return ResourceManager.GetString("Items_EName_43", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_430() As String
        Get
            Return ResourceManager.GetString("Items_EName_430", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_431() As String
        Get
            Return ResourceManager.GetString("Items_EName_431", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_432() As String
        Get
            Return ResourceManager.GetString("Items_EName_432", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_433() As String
        Get
            Return ResourceManager.GetString("Items_EName_433", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_434() As String
        Get
            Return ResourceManager.GetString("Items_EName_434", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_435() As String
        Get
            Return ResourceManager.GetString("Items_EName_435", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_436() As String
        Get
            Return ResourceManager.GetString("Items_EName_436", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_437() As String
        Get
            Return ResourceManager.GetString("Items_EName_437", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_438() As String
        Get
            Return ResourceManager.GetString("Items_EName_438", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_439() As String
        Get
            Return ResourceManager.GetString("Items_EName_439", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_44() As String
        Get
            Return ResourceManager.GetString("Items_EName_44", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_440() As String
        Get
            Return ResourceManager.GetString("Items_EName_440", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_441() As String
        Get
            Return ResourceManager.GetString("Items_EName_441", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_442() As String
        Get
            Return ResourceManager.GetString("Items_EName_442", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_443() As String
        Get
            Return ResourceManager.GetString("Items_EName_443", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_444() As String
        Get
            Return ResourceManager.GetString("Items_EName_444", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_445() As String
        Get
            Return ResourceManager.GetString("Items_EName_445", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_446() As String
        Get
            Return ResourceManager.GetString("Items_EName_446", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_447() As String
        Get
            Return ResourceManager.GetString("Items_EName_447", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_448() As String
        Get
            Return ResourceManager.GetString("Items_EName_448", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_449() As String
        Get
            Return ResourceManager.GetString("Items_EName_449", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_45() As String
        Get
            Return ResourceManager.GetString("Items_EName_45", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_450() As String
        Get
            Return ResourceManager.GetString("Items_EName_450", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_451() As String
        Get
            Return ResourceManager.GetString("Items_EName_451", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_452() As String
        Get
            Return ResourceManager.GetString("Items_EName_452", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_453() As String
        Get
            Return ResourceManager.GetString("Items_EName_453", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_454() As String
        Get
            Return ResourceManager.GetString("Items_EName_454", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_455() As String
        Get
            Return ResourceManager.GetString("Items_EName_455", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_456() As String
        Get
            Return ResourceManager.GetString("Items_EName_456", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_457() As String
        Get
            Return ResourceManager.GetString("Items_EName_457", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_458() As String
        Get
            Return ResourceManager.GetString("Items_EName_458", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_459() As String
        Get
            Return ResourceManager.GetString("Items_EName_459", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_46() As String
        Get
            Return ResourceManager.GetString("Items_EName_46", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_460() As String
        Get
            Return ResourceManager.GetString("Items_EName_460", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_461() As String
        Get
            Return ResourceManager.GetString("Items_EName_461", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_462() As String
        Get
            Return ResourceManager.GetString("Items_EName_462", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_463() As String
        Get
            Return ResourceManager.GetString("Items_EName_463", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_464() As String
        Get
            Return ResourceManager.GetString("Items_EName_464", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_47() As String
        Get
            Return ResourceManager.GetString("Items_EName_47", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_48() As String
        Get
            Return ResourceManager.GetString("Items_EName_48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_49() As String
        Get
            Return ResourceManager.GetString("Items_EName_49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_5() As String
        Get
            Return ResourceManager.GetString("Items_EName_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_50() As String
        Get
            Return ResourceManager.GetString("Items_EName_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_51() As String
        Get
            Return ResourceManager.GetString("Items_EName_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_52() As String
        Get
            Return ResourceManager.GetString("Items_EName_52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_53() As String
        Get
            Return ResourceManager.GetString("Items_EName_53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_54() As String
        Get
            Return ResourceManager.GetString("Items_EName_54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_55() As String
        Get
            Return ResourceManager.GetString("Items_EName_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_56() As String
        Get
            Return ResourceManager.GetString("Items_EName_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_57() As String
        Get
            Return ResourceManager.GetString("Items_EName_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_58() As String
        Get
            Return ResourceManager.GetString("Items_EName_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_59() As String
        Get
            Return ResourceManager.GetString("Items_EName_59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_6() As String
        Get
            Return ResourceManager.GetString("Items_EName_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_60() As String
        Get
            Return ResourceManager.GetString("Items_EName_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_61() As String
        Get
            Return ResourceManager.GetString("Items_EName_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_62() As String
        Get
            Return ResourceManager.GetString("Items_EName_62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_63() As String
        Get
            Return ResourceManager.GetString("Items_EName_63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_64() As String
        Get
            Return ResourceManager.GetString("Items_EName_64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_65() As String
        Get
            Return ResourceManager.GetString("Items_EName_65", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_66() As String
        Get
            Return ResourceManager.GetString("Items_EName_66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_67() As String
        Get
            Return ResourceManager.GetString("Items_EName_67", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_68() As String
        Get
            Return ResourceManager.GetString("Items_EName_68", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_69() As String
        Get
            Return ResourceManager.GetString("Items_EName_69", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_7() As String
        Get
            Return ResourceManager.GetString("Items_EName_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_70() As String
        Get
            Return ResourceManager.GetString("Items_EName_70", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_71() As String
        Get
            Return ResourceManager.GetString("Items_EName_71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_72() As String
        Get
            Return ResourceManager.GetString("Items_EName_72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_73() As String
        Get
            Return ResourceManager.GetString("Items_EName_73", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_74() As String
        Get
            Return ResourceManager.GetString("Items_EName_74", resourceCulture)
        End Get
    End Property

End Class
