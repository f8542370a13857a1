Namespace My.Resources
    
    Partial Friend Class Skill
        
        Friend Shared ReadOnly Property Skill_CName_274() As String
            Get
                Return ResourceManager.GetString("Skill_CName_274", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_275() As String
            Get
                Return ResourceManager.GetString("Skill_CName_275", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_276() As String
            Get
                Return ResourceManager.GetString("Skill_CName_276", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_277() As String
            Get
                Return ResourceManager.GetString("Skill_CName_277", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_278() As String
            Get
                Return ResourceManager.GetString("Skill_CName_278", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_279() As String
            Get
                Return ResourceManager.GetString("Skill_CName_279", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_28() As String
            Get
                Return ResourceManager.GetString("Skill_CName_28", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_280() As String
            Get
                Return ResourceManager.GetString("Skill_CName_280", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_281() As String
            Get
                Return ResourceManager.GetString("Skill_CName_281", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_282() As String
            Get
                Return ResourceManager.GetString("Skill_CName_282", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_283() As String
            Get
                Return ResourceManager.GetString("Skill_CName_283", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_284() As String
            Get
                Return ResourceManager.GetString("Skill_CName_284", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_285() As String
            Get
                Return ResourceManager.GetString("Skill_CName_285", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_286() As String
            Get
                Return ResourceManager.GetString("Skill_CName_286", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_287() As String
            Get
                Return ResourceManager.GetString("Skill_CName_287", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_288() As String
            Get
                Return ResourceManager.GetString("Skill_CName_288", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_289() As String
            Get
                Return ResourceManager.GetString("Skill_CName_289", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_29() As String
            Get
                Return ResourceManager.GetString("Skill_CName_29", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_290() As String
            Get
                Return ResourceManager.GetString("Skill_CName_290", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_291() As String
            Get
                Return ResourceManager.GetString("Skill_CName_291", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_292() As String
            Get
                Return ResourceManager.GetString("Skill_CName_292", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_293() As String
            Get
                Return ResourceManager.GetString("Skill_CName_293", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_294() As String
            Get
                Return ResourceManager.GetString("Skill_CName_294", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_295() As String
            Get
                Return ResourceManager.GetString("Skill_CName_295", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_296() As String
            Get
                Return ResourceManager.GetString("Skill_CName_296", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_297() As String
            Get
                Return ResourceManager.GetString("Skill_CName_297", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_298() As String
            Get
                Return ResourceManager.GetString("Skill_CName_298", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_299() As String
            Get
                Return ResourceManager.GetString("Skill_CName_299", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_3() As String
            Get
                Return ResourceManager.GetString("Skill_CName_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_30() As String
            Get
                Return ResourceManager.GetString("Skill_CName_30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_300() As String
            Get
                Return ResourceManager.GetString("Skill_CName_300", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_301() As String
            Get
                Return ResourceManager.GetString("Skill_CName_301", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_302() As String
            Get
                Return ResourceManager.GetString("Skill_CName_302", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_303() As String
            Get
                Return ResourceManager.GetString("Skill_CName_303", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_304() As String
            Get
                Return ResourceManager.GetString("Skill_CName_304", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_305() As String
            Get
                Return ResourceManager.GetString("Skill_CName_305", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_306() As String
            Get
                Return ResourceManager.GetString("Skill_CName_306", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_307() As String
            Get
                Return ResourceManager.GetString("Skill_CName_307", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_308() As String
            Get
                Return ResourceManager.GetString("Skill_CName_308", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_309() As String
            Get
                Return ResourceManager.GetString("Skill_CName_309", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_31() As String
            Get
                Return ResourceManager.GetString("Skill_CName_31", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_310() As String
            Get
                Return ResourceManager.GetString("Skill_CName_310", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_311() As String
            Get
                Return ResourceManager.GetString("Skill_CName_311", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_312() As String
            Get
                Return ResourceManager.GetString("Skill_CName_312", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_313() As String
            Get
                Return ResourceManager.GetString("Skill_CName_313", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_314() As String
            Get
                Return ResourceManager.GetString("Skill_CName_314", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_315() As String
            Get
                Return ResourceManager.GetString("Skill_CName_315", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_316() As String
            Get
                Return ResourceManager.GetString("Skill_CName_316", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_317() As String
            Get
                Return ResourceManager.GetString("Skill_CName_317", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_318() As String
            Get
                Return ResourceManager.GetString("Skill_CName_318", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_319() As String
            Get
                Return ResourceManager.GetString("Skill_CName_319", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_32() As String
            Get
                Return ResourceManager.GetString("Skill_CName_32", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_320() As String
            Get
                Return ResourceManager.GetString("Skill_CName_320", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_321() As String
            Get
                Return ResourceManager.GetString("Skill_CName_321", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_322() As String
            Get
                Return ResourceManager.GetString("Skill_CName_322", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_323() As String
            Get
                Return ResourceManager.GetString("Skill_CName_323", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_324() As String
            Get
                Return ResourceManager.GetString("Skill_CName_324", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_325() As String
            Get
                Return ResourceManager.GetString("Skill_CName_325", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_326() As String
            Get
                Return ResourceManager.GetString("Skill_CName_326", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_327() As String
            Get
                Return ResourceManager.GetString("Skill_CName_327", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_328() As String
            Get
                Return ResourceManager.GetString("Skill_CName_328", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_329() As String
            Get
                Return ResourceManager.GetString("Skill_CName_329", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_33() As String
            Get
                Return ResourceManager.GetString("Skill_CName_33", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_330() As String
            Get
                Return ResourceManager.GetString("Skill_CName_330", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_331() As String
            Get
                Return ResourceManager.GetString("Skill_CName_331", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_332() As String
            Get
                Return ResourceManager.GetString("Skill_CName_332", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_333() As String
            Get
                Return ResourceManager.GetString("Skill_CName_333", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_334() As String
            Get
                Return ResourceManager.GetString("Skill_CName_334", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_335() As String
            Get
                Return ResourceManager.GetString("Skill_CName_335", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_336() As String
            Get
                Return ResourceManager.GetString("Skill_CName_336", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_337() As String
            Get
                Return ResourceManager.GetString("Skill_CName_337", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_338() As String
            Get
                Return ResourceManager.GetString("Skill_CName_338", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_339() As String
            Get
                Return ResourceManager.GetString("Skill_CName_339", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_34() As String
            Get
                Return ResourceManager.GetString("Skill_CName_34", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_340() As String
            Get
                Return ResourceManager.GetString("Skill_CName_340", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_341() As String
            Get
                Return ResourceManager.GetString("Skill_CName_341", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_342() As String
            Get
                Return ResourceManager.GetString("Skill_CName_342", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_343() As String
            Get
                Return ResourceManager.GetString("Skill_CName_343", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_344() As String
            Get
                Return ResourceManager.GetString("Skill_CName_344", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_345() As String
            Get
                Return ResourceManager.GetString("Skill_CName_345", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_346() As String
            Get
                Return ResourceManager.GetString("Skill_CName_346", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_347() As String
            Get
                Return ResourceManager.GetString("Skill_CName_347", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_348() As String
            Get
                Return ResourceManager.GetString("Skill_CName_348", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_349() As String
            Get
                Return ResourceManager.GetString("Skill_CName_349", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_35() As String
            Get
                Return ResourceManager.GetString("Skill_CName_35", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_350() As String
            Get
                Return ResourceManager.GetString("Skill_CName_350", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_351() As String
            Get
                Return ResourceManager.GetString("Skill_CName_351", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_352() As String
            Get
                Return ResourceManager.GetString("Skill_CName_352", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_353() As String
            Get
                Return ResourceManager.GetString("Skill_CName_353", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_354() As String
            Get
                Return ResourceManager.GetString("Skill_CName_354", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_355() As String
            Get
                Return ResourceManager.GetString("Skill_CName_355", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_356() As String
            Get
                Return ResourceManager.GetString("Skill_CName_356", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_357() As String
            Get
                Return ResourceManager.GetString("Skill_CName_357", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_358() As String
            Get
                Return ResourceManager.GetString("Skill_CName_358", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_359() As String
            Get
                Return ResourceManager.GetString("Skill_CName_359", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_36() As String
            Get
                Return ResourceManager.GetString("Skill_CName_36", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_360() As String
            Get
                Return ResourceManager.GetString("Skill_CName_360", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_361() As String
            Get
                Return ResourceManager.GetString("Skill_CName_361", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_362() As String
            Get
                Return ResourceManager.GetString("Skill_CName_362", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_363() As String
            Get
                Return ResourceManager.GetString("Skill_CName_363", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_364() As String
            Get
                Return ResourceManager.GetString("Skill_CName_364", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_365() As String
            Get
                Return ResourceManager.GetString("Skill_CName_365", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_366() As String
            Get
                Return ResourceManager.GetString("Skill_CName_366", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_367() As String
            Get
                Return ResourceManager.GetString("Skill_CName_367", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_368() As String
            Get
                Return ResourceManager.GetString("Skill_CName_368", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_369() As String
            Get
                Return ResourceManager.GetString("Skill_CName_369", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_37() As String
            Get
                Return ResourceManager.GetString("Skill_CName_37", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_370() As String
            Get
                Return ResourceManager.GetString("Skill_CName_370", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_371() As String
            Get
                Return ResourceManager.GetString("Skill_CName_371", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_372() As String
            Get
                Return ResourceManager.GetString("Skill_CName_372", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_373() As String
            Get
                Return ResourceManager.GetString("Skill_CName_373", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_374() As String
            Get
                Return ResourceManager.GetString("Skill_CName_374", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_375() As String
            Get
                Return ResourceManager.GetString("Skill_CName_375", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_376() As String
            Get
                Return ResourceManager.GetString("Skill_CName_376", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_377() As String
            Get
                Return ResourceManager.GetString("Skill_CName_377", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_378() As String
            Get
                Return ResourceManager.GetString("Skill_CName_378", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_379() As String
            Get
                Return ResourceManager.GetString("Skill_CName_379", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_38() As String
            Get
                Return ResourceManager.GetString("Skill_CName_38", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_380() As String
            Get
                Return ResourceManager.GetString("Skill_CName_380", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_381() As String
            Get
                Return ResourceManager.GetString("Skill_CName_381", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_382() As String
            Get
                Return ResourceManager.GetString("Skill_CName_382", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_383() As String
            Get
                Return ResourceManager.GetString("Skill_CName_383", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_384() As String
            Get
                Return ResourceManager.GetString("Skill_CName_384", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_385() As String
            Get
                Return ResourceManager.GetString("Skill_CName_385", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_386() As String
            Get
                Return ResourceManager.GetString("Skill_CName_386", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_387() As String
            Get
                Return ResourceManager.GetString("Skill_CName_387", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_388() As String
            Get
                Return ResourceManager.GetString("Skill_CName_388", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_389() As String
            Get
                Return ResourceManager.GetString("Skill_CName_389", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_39() As String
            Get
                Return ResourceManager.GetString("Skill_CName_39", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_390() As String
            Get
                Return ResourceManager.GetString("Skill_CName_390", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_391() As String
            Get
                Return ResourceManager.GetString("Skill_CName_391", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_392() As String
            Get
                Return ResourceManager.GetString("Skill_CName_392", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_393() As String
            Get
                Return ResourceManager.GetString("Skill_CName_393", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_394() As String
            Get
                Return ResourceManager.GetString("Skill_CName_394", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_395() As String
            Get
                Return ResourceManager.GetString("Skill_CName_395", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_396() As String
            Get
                Return ResourceManager.GetString("Skill_CName_396", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_397() As String
            Get
                Return ResourceManager.GetString("Skill_CName_397", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_398() As String
            Get
                Return ResourceManager.GetString("Skill_CName_398", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_399() As String
            Get
                Return ResourceManager.GetString("Skill_CName_399", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_4() As String
            Get
                Return ResourceManager.GetString("Skill_CName_4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_40() As String
            Get
                Return ResourceManager.GetString("Skill_CName_40", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_400() As String
            Get
                Return ResourceManager.GetString("Skill_CName_400", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_401() As String
            Get
                Return ResourceManager.GetString("Skill_CName_401", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_402() As String
            Get
                Return ResourceManager.GetString("Skill_CName_402", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_403() As String
            Get
                Return ResourceManager.GetString("Skill_CName_403", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_404() As String
            Get
                Return ResourceManager.GetString("Skill_CName_404", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_405() As String
            Get
                Return ResourceManager.GetString("Skill_CName_405", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_406() As String
            Get
                Return ResourceManager.GetString("Skill_CName_406", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_407() As String
            Get
                Return ResourceManager.GetString("Skill_CName_407", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_408() As String
            Get
                Return ResourceManager.GetString("Skill_CName_408", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_409() As String
            Get
                Return ResourceManager.GetString("Skill_CName_409", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_41() As String
            Get
                Return ResourceManager.GetString("Skill_CName_41", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_410() As String
            Get
                Return ResourceManager.GetString("Skill_CName_410", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_411() As String
            Get
                Return ResourceManager.GetString("Skill_CName_411", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_412() As String
            Get
                Return ResourceManager.GetString("Skill_CName_412", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_413() As String
            Get
                Return ResourceManager.GetString("Skill_CName_413", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_414() As String
            Get
                Return ResourceManager.GetString("Skill_CName_414", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_415() As String
            Get
                Return ResourceManager.GetString("Skill_CName_415", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_416() As String
            Get
                Return ResourceManager.GetString("Skill_CName_416", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_417() As String
            Get
                Return ResourceManager.GetString("Skill_CName_417", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_418() As String
            Get
                Return ResourceManager.GetString("Skill_CName_418", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_419() As String
            Get
                Return ResourceManager.GetString("Skill_CName_419", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_42() As String
            Get
                Return ResourceManager.GetString("Skill_CName_42", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_420() As String
            Get
                Return ResourceManager.GetString("Skill_CName_420", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_421() As String
            Get
                Return ResourceManager.GetString("Skill_CName_421", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_422() As String
            Get
                Return ResourceManager.GetString("Skill_CName_422", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_423() As String
            Get
                Return ResourceManager.GetString("Skill_CName_423", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_424() As String
            Get
                Return ResourceManager.GetString("Skill_CName_424", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_425() As String
            Get
                Return ResourceManager.GetString("Skill_CName_425", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_426() As String
            Get
                Return ResourceManager.GetString("Skill_CName_426", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_427() As String
            Get
                Return ResourceManager.GetString("Skill_CName_427", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_428() As String
            Get
                Return ResourceManager.GetString("Skill_CName_428", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_429() As String
            Get
                Return ResourceManager.GetString("Skill_CName_429", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_43() As String
            Get
                Return ResourceManager.GetString("Skill_CName_43", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_430() As String
            Get
                Return ResourceManager.GetString("Skill_CName_430", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_431() As String
            Get
                Return ResourceManager.GetString("Skill_CName_431", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_432() As String
            Get
                Return ResourceManager.GetString("Skill_CName_432", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_433() As String
            Get
                Return ResourceManager.GetString("Skill_CName_433", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_434() As String
            Get
                Return ResourceManager.GetString("Skill_CName_434", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_435() As String
            Get
                Return ResourceManager.GetString("Skill_CName_435", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_436() As String
            Get
                Return ResourceManager.GetString("Skill_CName_436", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_437() As String
            Get
                Return ResourceManager.GetString("Skill_CName_437", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_438() As String
            Get
                Return ResourceManager.GetString("Skill_CName_438", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_439() As String
            Get
                Return ResourceManager.GetString("Skill_CName_439", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_44() As String
            Get
                Return ResourceManager.GetString("Skill_CName_44", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_440() As String
            Get
                Return ResourceManager.GetString("Skill_CName_440", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_441() As String
            Get
                Return ResourceManager.GetString("Skill_CName_441", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_442() As String
            Get
                Return ResourceManager.GetString("Skill_CName_442", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_443() As String
            Get
                Return ResourceManager.GetString("Skill_CName_443", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_444() As String
            Get
                Return ResourceManager.GetString("Skill_CName_444", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_445() As String
            Get
                Return ResourceManager.GetString("Skill_CName_445", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_446() As String
            Get
                Return ResourceManager.GetString("Skill_CName_446", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_447() As String
            Get
                Return ResourceManager.GetString("Skill_CName_447", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_448() As String
            Get
                Return ResourceManager.GetString("Skill_CName_448", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_449() As String
            Get
                Return ResourceManager.GetString("Skill_CName_449", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_45() As String
            Get
                Return ResourceManager.GetString("Skill_CName_45", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_450() As String
            Get
                Return ResourceManager.GetString("Skill_CName_450", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_451() As String
            Get
                Return ResourceManager.GetString("Skill_CName_451", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_452() As String
            Get
                Return ResourceManager.GetString("Skill_CName_452", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_453() As String
            Get
                Return ResourceManager.GetString("Skill_CName_453", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_454() As String
            Get
                Return ResourceManager.GetString("Skill_CName_454", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_455() As String
            Get
                Return ResourceManager.GetString("Skill_CName_455", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_456() As String
            Get
                Return ResourceManager.GetString("Skill_CName_456", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_457() As String
            Get
                Return ResourceManager.GetString("Skill_CName_457", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_458() As String
            Get
                Return ResourceManager.GetString("Skill_CName_458", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_459() As String
            Get
                Return ResourceManager.GetString("Skill_CName_459", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_46() As String
            Get
                Return ResourceManager.GetString("Skill_CName_46", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_460() As String
            Get
                Return ResourceManager.GetString("Skill_CName_460", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_461() As String
            Get
                Return ResourceManager.GetString("Skill_CName_461", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_462() As String
            Get
                Return ResourceManager.GetString("Skill_CName_462", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_463() As String
            Get
                Return ResourceManager.GetString("Skill_CName_463", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_464() As String
            Get
                Return ResourceManager.GetString("Skill_CName_464", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_465() As String
            Get
                Return ResourceManager.GetString("Skill_CName_465", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_466() As String
            Get
                Return ResourceManager.GetString("Skill_CName_466", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_467() As String
            Get
                Return ResourceManager.GetString("Skill_CName_467", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_47() As String
            Get
                Return ResourceManager.GetString("Skill_CName_47", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_48() As String
            Get
                Return ResourceManager.GetString("Skill_CName_48", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_49() As String
            Get
                Return ResourceManager.GetString("Skill_CName_49", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_5() As String
            Get
                Return ResourceManager.GetString("Skill_CName_5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_50() As String
            Get
                Return ResourceManager.GetString("Skill_CName_50", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_51() As String
            Get
                Return ResourceManager.GetString("Skill_CName_51", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_52() As String
            Get
                Return ResourceManager.GetString("Skill_CName_52", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_53() As String
            Get
                Return ResourceManager.GetString("Skill_CName_53", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_54() As String
            Get
                Return ResourceManager.GetString("Skill_CName_54", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_55() As String
            Get
                Return ResourceManager.GetString("Skill_CName_55", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_56() As String
            Get
                Return ResourceManager.GetString("Skill_CName_56", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_57() As String
            Get
                Return ResourceManager.GetString("Skill_CName_57", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_58() As String
            Get
                Return ResourceManager.GetString("Skill_CName_58", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_59() As String
            Get
                Return ResourceManager.GetString("Skill_CName_59", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_6() As String
            Get
                Return ResourceManager.GetString("Skill_CName_6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_60() As String
            Get
                Return ResourceManager.GetString("Skill_CName_60", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_61() As String
            Get
                Return ResourceManager.GetString("Skill_CName_61", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_62() As String
            Get
                Return ResourceManager.GetString("Skill_CName_62", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_63() As String
            Get
                Return ResourceManager.GetString("Skill_CName_63", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_CName_64() As String
            Get
                Return ResourceManager.GetString("Skill_CName_64", resourceCulture)
            End Get
        End Property
        
    End Class
    
End Namespace
