Option Strict Off
Option Explicit On

Partial Friend Class Editor

    Friend Shared ReadOnly Property PM_JName_247() As String
        Get
            Return ResourceManager.GetString("PM_JName_247", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_248() As String
        Get
            Return ResourceManager.GetString("PM_JName_248", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_249() As String
        Get
            Return ResourceManager.GetString("PM_JName_249", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_25() As String
        Get
            Return ResourceManager.GetString("PM_JName_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_250() As String
        Get
            Return ResourceManager.GetString("PM_JName_250", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_251() As String
        Get
            Return ResourceManager.GetString("PM_JName_251", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_252() As String
        Get
            Return ResourceManager.GetString("PM_JName_252", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_253() As String
        Get
            Return ResourceManager.GetString("PM_JName_253", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_254() As String
        Get
            Return ResourceManager.GetString("PM_JName_254", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_255() As String
        Get
            Return ResourceManager.GetString("PM_JName_255", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_256() As String
        Get
            Return ResourceManager.GetString("PM_JName_256", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_257() As String
        Get
            Return ResourceManager.GetString("PM_JName_257", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_258() As String
        Get
            Return ResourceManager.GetString("PM_JName_258", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_259() As String
        Get
            Return ResourceManager.GetString("PM_JName_259", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_26() As String
        Get
            Return ResourceManager.GetString("PM_JName_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_260() As String
        Get
            Return ResourceManager.GetString("PM_JName_260", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_261() As String
        Get
            Return ResourceManager.GetString("PM_JName_261", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_262() As String
        Get
            Return ResourceManager.GetString("PM_JName_262", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_263() As String
        Get
            Return ResourceManager.GetString("PM_JName_263", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_264() As String
        Get
            Return ResourceManager.GetString("PM_JName_264", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_265() As String
        Get
            Return ResourceManager.GetString("PM_JName_265", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_266() As String
        Get
            Return ResourceManager.GetString("PM_JName_266", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_267() As String
        Get
            Return ResourceManager.GetString("PM_JName_267", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_268() As String
        Get
            Return ResourceManager.GetString("PM_JName_268", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_269() As String
        Get
            Return ResourceManager.GetString("PM_JName_269", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_27() As String
        Get
            Return ResourceManager.GetString("PM_JName_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_270() As String
        Get
            Return ResourceManager.GetString("PM_JName_270", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_271() As String
        Get
            Return ResourceManager.GetString("PM_JName_271", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_272() As String
        Get
            Return ResourceManager.GetString("PM_JName_272", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_273() As String
        Get
            Return ResourceManager.GetString("PM_JName_273", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_274() As String
        Get
            Return ResourceManager.GetString("PM_JName_274", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_275() As String
        Get
            Return ResourceManager.GetString("PM_JName_275", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_276() As String
        Get
            Return ResourceManager.GetString("PM_JName_276", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_277() As String
        Get
            Return ResourceManager.GetString("PM_JName_277", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_278() As String
        Get
            Return ResourceManager.GetString("PM_JName_278", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_279() As String
        Get
            Return ResourceManager.GetString("PM_JName_279", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_28() As String
        Get
            Return ResourceManager.GetString("PM_JName_28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_280() As String
        Get
            Return ResourceManager.GetString("PM_JName_280", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_281() As String
        Get
            Return ResourceManager.GetString("PM_JName_281", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_282() As String
        Get
            Return ResourceManager.GetString("PM_JName_282", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_283() As String
        Get
            Return ResourceManager.GetString("PM_JName_283", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_284() As String
        Get
            Return ResourceManager.GetString("PM_JName_284", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_285() As String
        Get
            Return ResourceManager.GetString("PM_JName_285", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_286() As String
        Get
            Return ResourceManager.GetString("PM_JName_286", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_287() As String
        Get
            Return ResourceManager.GetString("PM_JName_287", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_288() As String
        Get
            Return ResourceManager.GetString("PM_JName_288", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_289() As String
        Get
            Return ResourceManager.GetString("PM_JName_289", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_29() As String
        Get
            Return ResourceManager.GetString("PM_JName_29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_290() As String
        Get
            Return ResourceManager.GetString("PM_JName_290", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_291() As String
        Get
            Return ResourceManager.GetString("PM_JName_291", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_292() As String
        Get
            Return ResourceManager.GetString("PM_JName_292", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_293() As String
        Get
            Return ResourceManager.GetString("PM_JName_293", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_294() As String
        Get
            Return ResourceManager.GetString("PM_JName_294", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_295() As String
        Get
            Return ResourceManager.GetString("PM_JName_295", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_296() As String
        Get
            Return ResourceManager.GetString("PM_JName_296", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_297() As String
        Get
            Return ResourceManager.GetString("PM_JName_297", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_298() As String
        Get
            Return ResourceManager.GetString("PM_JName_298", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_299() As String
        Get
            Return ResourceManager.GetString("PM_JName_299", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_3() As String
        Get
            Return ResourceManager.GetString("PM_JName_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_30() As String
        Get
            Return ResourceManager.GetString("PM_JName_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_300() As String
        Get
            Return ResourceManager.GetString("PM_JName_300", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_301() As String
        Get
            Return ResourceManager.GetString("PM_JName_301", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_302() As String
        Get
            Return ResourceManager.GetString("PM_JName_302", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_303() As String
        Get
            Return ResourceManager.GetString("PM_JName_303", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_304() As String
        Get
            Return ResourceManager.GetString("PM_JName_304", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_305() As String
        Get
            Return ResourceManager.GetString("PM_JName_305", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_306() As String
        Get
            Return ResourceManager.GetString("PM_JName_306", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_307() As String
        Get
            Return ResourceManager.GetString("PM_JName_307", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_308() As String
        Get
            Return ResourceManager.GetString("PM_JName_308", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_309() As String
        Get
            Return ResourceManager.GetString("PM_JName_309", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_31() As String
        Get
            Return ResourceManager.GetString("PM_JName_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_310() As String
        Get
            Return ResourceManager.GetString("PM_JName_310", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_311() As String
        Get
            Return ResourceManager.GetString("PM_JName_311", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_312() As String
        Get
            Return ResourceManager.GetString("PM_JName_312", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_313() As String
        Get
            Return ResourceManager.GetString("PM_JName_313", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_314() As String
        Get
            Return ResourceManager.GetString("PM_JName_314", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_315() As String
        Get
            Return ResourceManager.GetString("PM_JName_315", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_316() As String
        Get
            Return ResourceManager.GetString("PM_JName_316", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_317() As String
        Get
            Return ResourceManager.GetString("PM_JName_317", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_318() As String
        Get
            Return ResourceManager.GetString("PM_JName_318", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_319() As String
        Get
            Return ResourceManager.GetString("PM_JName_319", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_32() As String
        Get
            Return ResourceManager.GetString("PM_JName_32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_320() As String
        Get
            Return ResourceManager.GetString("PM_JName_320", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_321() As String
        Get
            Return ResourceManager.GetString("PM_JName_321", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_322() As String
        Get
            Return ResourceManager.GetString("PM_JName_322", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_323() As String
        Get
            Return ResourceManager.GetString("PM_JName_323", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_324() As String
        Get
            Return ResourceManager.GetString("PM_JName_324", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_325() As String
        Get
            Return ResourceManager.GetString("PM_JName_325", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_326() As String
        Get
            Return ResourceManager.GetString("PM_JName_326", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_327() As String
        Get
            Return ResourceManager.GetString("PM_JName_327", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_328() As String
        Get
            Return ResourceManager.GetString("PM_JName_328", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_329() As String
        Get
            Return ResourceManager.GetString("PM_JName_329", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_33() As String
        Get
            Return ResourceManager.GetString("PM_JName_33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_330() As String
        Get
            Return ResourceManager.GetString("PM_JName_330", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_331() As String
        Get
            Return ResourceManager.GetString("PM_JName_331", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_332() As String
        Get
            Return ResourceManager.GetString("PM_JName_332", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_333() As String
        Get
            Return ResourceManager.GetString("PM_JName_333", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_334() As String
        Get
            Return ResourceManager.GetString("PM_JName_334", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_335() As String
        Get
            Return ResourceManager.GetString("PM_JName_335", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_336() As String
        Get
            Return ResourceManager.GetString("PM_JName_336", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_337() As String
        Get
            Return ResourceManager.GetString("PM_JName_337", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_338() As String
        Get
            Return ResourceManager.GetString("PM_JName_338", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_339() As String
        Get
            Return ResourceManager.GetString("PM_JName_339", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_34() As String
        Get
            Return ResourceManager.GetString("PM_JName_34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_340() As String
        Get
            Return ResourceManager.GetString("PM_JName_340", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_341() As String
        Get
            Return ResourceManager.GetString("PM_JName_341", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_342() As String
        Get
            Return ResourceManager.GetString("PM_JName_342", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_343() As String
        Get
            Return ResourceManager.GetString("PM_JName_343", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_344() As String
        Get
            Return ResourceManager.GetString("PM_JName_344", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_345() As String
        Get
            Return ResourceManager.GetString("PM_JName_345", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_346() As String
        Get
            Return ResourceManager.GetString("PM_JName_346", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_347() As String
        Get
            Return ResourceManager.GetString("PM_JName_347", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_348() As String
        Get
            Return ResourceManager.GetString("PM_JName_348", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_349() As String
        Get
            Return ResourceManager.GetString("PM_JName_349", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_35() As String
        Get
            Return ResourceManager.GetString("PM_JName_35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_350() As String
        Get
            Return ResourceManager.GetString("PM_JName_350", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_351() As String
        Get
            Return ResourceManager.GetString("PM_JName_351", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_352() As String
        Get
            Return ResourceManager.GetString("PM_JName_352", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_353() As String
        Get
            Return ResourceManager.GetString("PM_JName_353", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_354() As String
        Get
            Return ResourceManager.GetString("PM_JName_354", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_355() As String
        Get
            Return ResourceManager.GetString("PM_JName_355", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_356() As String
        Get
            Return ResourceManager.GetString("PM_JName_356", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_357() As String
        Get
            Return ResourceManager.GetString("PM_JName_357", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_358() As String
        Get
            Return ResourceManager.GetString("PM_JName_358", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_359() As String
        Get
            Return ResourceManager.GetString("PM_JName_359", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_36() As String
        Get
            Return ResourceManager.GetString("PM_JName_36", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_360() As String
        Get
            Return ResourceManager.GetString("PM_JName_360", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_361() As String
        Get
            Return ResourceManager.GetString("PM_JName_361", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_362() As String
        Get
            Return ResourceManager.GetString("PM_JName_362", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_363() As String
        Get
            Return ResourceManager.GetString("PM_JName_363", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_364() As String
        Get
            Return ResourceManager.GetString("PM_JName_364", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_365() As String
        Get
            Return ResourceManager.GetString("PM_JName_365", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_366() As String
        Get
            Return ResourceManager.GetString("PM_JName_366", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_367() As String
        Get
            Return ResourceManager.GetString("PM_JName_367", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_368() As String
        Get
            Return ResourceManager.GetString("PM_JName_368", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_369() As String
        Get
            Return ResourceManager.GetString("PM_JName_369", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_37() As String
        Get
            Return ResourceManager.GetString("PM_JName_37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_370() As String
        Get
            Return ResourceManager.GetString("PM_JName_370", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_371() As String
        Get
            Return ResourceManager.GetString("PM_JName_371", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_372() As String
        Get
            Return ResourceManager.GetString("PM_JName_372", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_373() As String
        Get
            Return ResourceManager.GetString("PM_JName_373", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_374() As String
        Get
            Return ResourceManager.GetString("PM_JName_374", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_375() As String
        Get
            Return ResourceManager.GetString("PM_JName_375", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_376() As String
        Get
            Return ResourceManager.GetString("PM_JName_376", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_377() As String
        Get
            Return ResourceManager.GetString("PM_JName_377", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_378() As String
        Get
            Return ResourceManager.GetString("PM_JName_378", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_379() As String
        Get
            Return ResourceManager.GetString("PM_JName_379", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_38() As String
        Get
            Return ResourceManager.GetString("PM_JName_38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_380() As String
        Get
            Return ResourceManager.GetString("PM_JName_380", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_381() As String
        Get
            Return ResourceManager.GetString("PM_JName_381", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_382() As String
        Get
            Return ResourceManager.GetString("PM_JName_382", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_383() As String
        Get
            Return ResourceManager.GetString("PM_JName_383", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_384() As String
        Get
            Return ResourceManager.GetString("PM_JName_384", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_385() As String
        Get
            Return ResourceManager.GetString("PM_JName_385", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_386() As String
        Get
            Return ResourceManager.GetString("PM_JName_386", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_387() As String
        Get
            Return ResourceManager.GetString("PM_JName_387", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_388() As String
        Get
            Return ResourceManager.GetString("PM_JName_388", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_389() As String
        Get
            Return ResourceManager.GetString("PM_JName_389", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_39() As String
        Get
            Return ResourceManager.GetString("PM_JName_39", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_390() As String
        Get
            Return ResourceManager.GetString("PM_JName_390", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_391() As String
        Get
            Return ResourceManager.GetString("PM_JName_391", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_392() As String
        Get
            Return ResourceManager.GetString("PM_JName_392", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_393() As String
        Get
            Return ResourceManager.GetString("PM_JName_393", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_394() As String
        Get
            Return ResourceManager.GetString("PM_JName_394", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_395() As String
        Get
            Return ResourceManager.GetString("PM_JName_395", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_396() As String
        Get
            Return ResourceManager.GetString("PM_JName_396", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_397() As String
        Get
            Return ResourceManager.GetString("PM_JName_397", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_398() As String
        Get
            Return ResourceManager.GetString("PM_JName_398", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_399() As String
        Get
            Return ResourceManager.GetString("PM_JName_399", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_4() As String
        Get
            Return ResourceManager.GetString("PM_JName_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_40() As String
        Get
            Return ResourceManager.GetString("PM_JName_40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_400() As String
        Get
            Return ResourceManager.GetString("PM_JName_400", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_401() As String
        Get
            Return ResourceManager.GetString("PM_JName_401", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_402() As String
        Get
            Return ResourceManager.GetString("PM_JName_402", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_403() As String
        Get
            Return ResourceManager.GetString("PM_JName_403", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_404() As String
        Get
            Return ResourceManager.GetString("PM_JName_404", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_405() As String
        Get
            Return ResourceManager.GetString("PM_JName_405", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_406() As String
        Get
            Return ResourceManager.GetString("PM_JName_406", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_407() As String
        Get
            Return ResourceManager.GetString("PM_JName_407", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_408() As String
        Get
            Return ResourceManager.GetString("PM_JName_408", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_409() As String
        Get
            Return ResourceManager.GetString("PM_JName_409", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_41() As String
        Get
            Return ResourceManager.GetString("PM_JName_41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_410() As String
        Get
            Return ResourceManager.GetString("PM_JName_410", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_411() As String
        Get
            Return ResourceManager.GetString("PM_JName_411", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_412() As String
        Get
            Return ResourceManager.GetString("PM_JName_412", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_413() As String
        Get
            Return ResourceManager.GetString("PM_JName_413", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_414() As String
        Get
            Return ResourceManager.GetString("PM_JName_414", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_415() As String
        Get
            Return ResourceManager.GetString("PM_JName_415", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_416() As String
        Get
            Return ResourceManager.GetString("PM_JName_416", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_417() As String
        Get
            Return ResourceManager.GetString("PM_JName_417", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_418() As String
        Get
            Return ResourceManager.GetString("PM_JName_418", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_419() As String
        Get
            Return ResourceManager.GetString("PM_JName_419", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_42() As String
        Get
            Return ResourceManager.GetString("PM_JName_42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_420() As String
        Get
            Return ResourceManager.GetString("PM_JName_420", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_421() As String
        Get
            Return ResourceManager.GetString("PM_JName_421", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_422() As String
        Get
            Return ResourceManager.GetString("PM_JName_422", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_423() As String
        Get
            Return ResourceManager.GetString("PM_JName_423", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_424() As String
        Get
            Return ResourceManager.GetString("PM_JName_424", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_425() As String
        Get
            Return ResourceManager.GetString("PM_JName_425", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_426() As String
        Get
            Return ResourceManager.GetString("PM_JName_426", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_427() As String
        Get
            Return ResourceManager.GetString("PM_JName_427", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_428() As String
        Get
            Return ResourceManager.GetString("PM_JName_428", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_429() As String
        Get
            Return ResourceManager.GetString("PM_JName_429", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_43() As String
        Get
            Return ResourceManager.GetString("PM_JName_43", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_430() As String
        Get
            Return ResourceManager.GetString("PM_JName_430", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_431() As String
        Get
            Return ResourceManager.GetString("PM_JName_431", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_432() As String
        Get
            Return ResourceManager.GetString("PM_JName_432", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_433() As String
        Get
            Return ResourceManager.GetString("PM_JName_433", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_434() As String
        Get
            Return ResourceManager.GetString("PM_JName_434", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_435() As String
        Get
            Return ResourceManager.GetString("PM_JName_435", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_436() As String
        Get
            Return ResourceManager.GetString("PM_JName_436", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_437() As String
        Get
            Return ResourceManager.GetString("PM_JName_437", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_438() As String
        Get
            Return ResourceManager.GetString("PM_JName_438", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_439() As String
        Get
            Return ResourceManager.GetString("PM_JName_439", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_44() As String
        Get
            Return ResourceManager.GetString("PM_JName_44", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_440() As String
        Get
            Return ResourceManager.GetString("PM_JName_440", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_441() As String
        Get
            Return ResourceManager.GetString("PM_JName_441", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_442() As String
        Get
            Return ResourceManager.GetString("PM_JName_442", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_443() As String
        Get
            Return ResourceManager.GetString("PM_JName_443", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_444() As String
        Get
            Return ResourceManager.GetString("PM_JName_444", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_445() As String
        Get
            Return ResourceManager.GetString("PM_JName_445", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_446() As String
        Get
            Return ResourceManager.GetString("PM_JName_446", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_447() As String
        Get
            Return ResourceManager.GetString("PM_JName_447", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_448() As String
        Get
            Return ResourceManager.GetString("PM_JName_448", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_449() As String
        Get
            Return ResourceManager.GetString("PM_JName_449", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_45() As String
        Get
            Return ResourceManager.GetString("PM_JName_45", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_450() As String
        Get
            Return ResourceManager.GetString("PM_JName_450", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_451() As String
        Get
            Return ResourceManager.GetString("PM_JName_451", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_452() As String
        Get
            Return ResourceManager.GetString("PM_JName_452", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_453() As String
        Get
            Return ResourceManager.GetString("PM_JName_453", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_454() As String
        Get
            Return ResourceManager.GetString("PM_JName_454", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_455() As String
        Get
            Return ResourceManager.GetString("PM_JName_455", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_456() As String
        Get
            Return ResourceManager.GetString("PM_JName_456", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_457() As String
        Get
            Return ResourceManager.GetString("PM_JName_457", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_458() As String
        Get
            Return ResourceManager.GetString("PM_JName_458", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_459() As String
        Get
            Return ResourceManager.GetString("PM_JName_459", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_46() As String
        Get
            Return ResourceManager.GetString("PM_JName_46", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_460() As String
        Get
            Return ResourceManager.GetString("PM_JName_460", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_461() As String
        Get
            Return ResourceManager.GetString("PM_JName_461", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_462() As String
        Get
            Return ResourceManager.GetString("PM_JName_462", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_463() As String
        Get
            Return ResourceManager.GetString("PM_JName_463", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_464() As String
        Get
            Return ResourceManager.GetString("PM_JName_464", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_465() As String
        Get
            Return ResourceManager.GetString("PM_JName_465", resourceCulture)
        End Get
    End Property

End Class
