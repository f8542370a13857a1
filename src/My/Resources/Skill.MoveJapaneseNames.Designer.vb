Namespace My.Resources
    
    Partial Friend Class Skill
        
        Friend Shared ReadOnly Property Skill_JName_28() As String
            Get
                Return ResourceManager.GetString("Skill_JName_28", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_280() As String
            Get
                Return ResourceManager.GetString("Skill_JName_280", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_281() As String
            Get
                Return ResourceManager.GetString("Skill_JName_281", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_282() As String
            Get
                Return ResourceManager.GetString("Skill_JName_282", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_283() As String
            Get
                Return ResourceManager.GetString("Skill_JName_283", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_284() As String
            Get
                Return ResourceManager.GetString("Skill_JName_284", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_285() As String
            Get
                Return ResourceManager.GetString("Skill_JName_285", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_286() As String
            Get
                Return ResourceManager.GetString("Skill_JName_286", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_287() As String
            Get
                Return ResourceManager.GetString("Skill_JName_287", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_288() As String
            Get
                Return ResourceManager.GetString("Skill_JName_288", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_289() As String
            Get
                Return ResourceManager.GetString("Skill_JName_289", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_29() As String
            Get
                Return ResourceManager.GetString("Skill_JName_29", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_290() As String
            Get
                Return ResourceManager.GetString("Skill_JName_290", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_291() As String
            Get
                Return ResourceManager.GetString("Skill_JName_291", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_292() As String
            Get
                Return ResourceManager.GetString("Skill_JName_292", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_293() As String
            Get
                Return ResourceManager.GetString("Skill_JName_293", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_294() As String
            Get
                Return ResourceManager.GetString("Skill_JName_294", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_295() As String
            Get
                Return ResourceManager.GetString("Skill_JName_295", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_296() As String
            Get
                Return ResourceManager.GetString("Skill_JName_296", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_297() As String
            Get
                Return ResourceManager.GetString("Skill_JName_297", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_298() As String
            Get
                Return ResourceManager.GetString("Skill_JName_298", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_299() As String
            Get
                Return ResourceManager.GetString("Skill_JName_299", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_3() As String
            Get
                Return ResourceManager.GetString("Skill_JName_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_30() As String
            Get
                Return ResourceManager.GetString("Skill_JName_30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_300() As String
            Get
                Return ResourceManager.GetString("Skill_JName_300", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_301() As String
            Get
                Return ResourceManager.GetString("Skill_JName_301", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_302() As String
            Get
                Return ResourceManager.GetString("Skill_JName_302", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_303() As String
            Get
                Return ResourceManager.GetString("Skill_JName_303", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_304() As String
            Get
                Return ResourceManager.GetString("Skill_JName_304", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_305() As String
            Get
                Return ResourceManager.GetString("Skill_JName_305", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_306() As String
            Get
                Return ResourceManager.GetString("Skill_JName_306", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_307() As String
            Get
                Return ResourceManager.GetString("Skill_JName_307", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_308() As String
            Get
                Return ResourceManager.GetString("Skill_JName_308", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_309() As String
            Get
                Return ResourceManager.GetString("Skill_JName_309", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_31() As String
            Get
                Return ResourceManager.GetString("Skill_JName_31", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_310() As String
            Get
                Return ResourceManager.GetString("Skill_JName_310", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_311() As String
            Get
                Return ResourceManager.GetString("Skill_JName_311", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_312() As String
            Get
                Return ResourceManager.GetString("Skill_JName_312", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_313() As String
            Get
                Return ResourceManager.GetString("Skill_JName_313", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_314() As String
            Get
                Return ResourceManager.GetString("Skill_JName_314", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_315() As String
            Get
                Return ResourceManager.GetString("Skill_JName_315", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_316() As String
            Get
                Return ResourceManager.GetString("Skill_JName_316", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_317() As String
            Get
                Return ResourceManager.GetString("Skill_JName_317", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_318() As String
            Get
                Return ResourceManager.GetString("Skill_JName_318", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_319() As String
            Get
                Return ResourceManager.GetString("Skill_JName_319", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_32() As String
            Get
                Return ResourceManager.GetString("Skill_JName_32", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_320() As String
            Get
                Return ResourceManager.GetString("Skill_JName_320", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_321() As String
            Get
                Return ResourceManager.GetString("Skill_JName_321", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_322() As String
            Get
                Return ResourceManager.GetString("Skill_JName_322", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_323() As String
            Get
                Return ResourceManager.GetString("Skill_JName_323", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_324() As String
            Get
                Return ResourceManager.GetString("Skill_JName_324", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_325() As String
            Get
                Return ResourceManager.GetString("Skill_JName_325", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_326() As String
            Get
                Return ResourceManager.GetString("Skill_JName_326", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_327() As String
            Get
                Return ResourceManager.GetString("Skill_JName_327", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_328() As String
            Get
                Return ResourceManager.GetString("Skill_JName_328", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_329() As String
            Get
                Return ResourceManager.GetString("Skill_JName_329", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_33() As String
            Get
                Return ResourceManager.GetString("Skill_JName_33", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_330() As String
            Get
                Return ResourceManager.GetString("Skill_JName_330", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_331() As String
            Get
                Return ResourceManager.GetString("Skill_JName_331", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_332() As String
            Get
                Return ResourceManager.GetString("Skill_JName_332", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_333() As String
            Get
                Return ResourceManager.GetString("Skill_JName_333", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_334() As String
            Get
                Return ResourceManager.GetString("Skill_JName_334", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_335() As String
            Get
                Return ResourceManager.GetString("Skill_JName_335", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_336() As String
            Get
                Return ResourceManager.GetString("Skill_JName_336", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_337() As String
            Get
                Return ResourceManager.GetString("Skill_JName_337", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_338() As String
            Get
                Return ResourceManager.GetString("Skill_JName_338", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_339() As String
            Get
                Return ResourceManager.GetString("Skill_JName_339", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_34() As String
            Get
                Return ResourceManager.GetString("Skill_JName_34", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_340() As String
            Get
                Return ResourceManager.GetString("Skill_JName_340", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_341() As String
            Get
                Return ResourceManager.GetString("Skill_JName_341", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_342() As String
            Get
                Return ResourceManager.GetString("Skill_JName_342", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_343() As String
            Get
                Return ResourceManager.GetString("Skill_JName_343", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_344() As String
            Get
                Return ResourceManager.GetString("Skill_JName_344", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_345() As String
            Get
                Return ResourceManager.GetString("Skill_JName_345", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_346() As String
            Get
                Return ResourceManager.GetString("Skill_JName_346", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_347() As String
            Get
                Return ResourceManager.GetString("Skill_JName_347", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_348() As String
            Get
                Return ResourceManager.GetString("Skill_JName_348", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_349() As String
            Get
                Return ResourceManager.GetString("Skill_JName_349", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_35() As String
            Get
                Return ResourceManager.GetString("Skill_JName_35", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_350() As String
            Get
                Return ResourceManager.GetString("Skill_JName_350", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_351() As String
            Get
                Return ResourceManager.GetString("Skill_JName_351", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_352() As String
            Get
                Return ResourceManager.GetString("Skill_JName_352", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_353() As String
            Get
                Return ResourceManager.GetString("Skill_JName_353", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_354() As String
            Get
                Return ResourceManager.GetString("Skill_JName_354", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_355() As String
            Get
                Return ResourceManager.GetString("Skill_JName_355", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_356() As String
            Get
                Return ResourceManager.GetString("Skill_JName_356", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_357() As String
            Get
                Return ResourceManager.GetString("Skill_JName_357", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_358() As String
            Get
                Return ResourceManager.GetString("Skill_JName_358", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_359() As String
            Get
                Return ResourceManager.GetString("Skill_JName_359", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_36() As String
            Get
                Return ResourceManager.GetString("Skill_JName_36", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_360() As String
            Get
                Return ResourceManager.GetString("Skill_JName_360", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_361() As String
            Get
                Return ResourceManager.GetString("Skill_JName_361", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_362() As String
            Get
                Return ResourceManager.GetString("Skill_JName_362", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_363() As String
            Get
                Return ResourceManager.GetString("Skill_JName_363", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_364() As String
            Get
                Return ResourceManager.GetString("Skill_JName_364", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_365() As String
            Get
                Return ResourceManager.GetString("Skill_JName_365", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_366() As String
            Get
                Return ResourceManager.GetString("Skill_JName_366", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_367() As String
            Get
                Return ResourceManager.GetString("Skill_JName_367", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_368() As String
            Get
                Return ResourceManager.GetString("Skill_JName_368", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_369() As String
            Get
                Return ResourceManager.GetString("Skill_JName_369", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_37() As String
            Get
                Return ResourceManager.GetString("Skill_JName_37", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_370() As String
            Get
                Return ResourceManager.GetString("Skill_JName_370", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_371() As String
            Get
                Return ResourceManager.GetString("Skill_JName_371", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_372() As String
            Get
                Return ResourceManager.GetString("Skill_JName_372", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_373() As String
            Get
                Return ResourceManager.GetString("Skill_JName_373", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_374() As String
            Get
                Return ResourceManager.GetString("Skill_JName_374", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_375() As String
            Get
                Return ResourceManager.GetString("Skill_JName_375", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_376() As String
            Get
                Return ResourceManager.GetString("Skill_JName_376", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_377() As String
            Get
                Return ResourceManager.GetString("Skill_JName_377", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_378() As String
            Get
                Return ResourceManager.GetString("Skill_JName_378", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_379() As String
            Get
                Return ResourceManager.GetString("Skill_JName_379", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_38() As String
            Get
                Return ResourceManager.GetString("Skill_JName_38", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_380() As String
            Get
                Return ResourceManager.GetString("Skill_JName_380", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_381() As String
            Get
                Return ResourceManager.GetString("Skill_JName_381", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_382() As String
            Get
                Return ResourceManager.GetString("Skill_JName_382", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_383() As String
            Get
                Return ResourceManager.GetString("Skill_JName_383", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_384() As String
            Get
                Return ResourceManager.GetString("Skill_JName_384", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_385() As String
            Get
                Return ResourceManager.GetString("Skill_JName_385", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_386() As String
            Get
                Return ResourceManager.GetString("Skill_JName_386", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_387() As String
            Get
                Return ResourceManager.GetString("Skill_JName_387", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_388() As String
            Get
                Return ResourceManager.GetString("Skill_JName_388", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_389() As String
            Get
                Return ResourceManager.GetString("Skill_JName_389", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_39() As String
            Get
                Return ResourceManager.GetString("Skill_JName_39", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_390() As String
            Get
                Return ResourceManager.GetString("Skill_JName_390", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_391() As String
            Get
                Return ResourceManager.GetString("Skill_JName_391", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_392() As String
            Get
                Return ResourceManager.GetString("Skill_JName_392", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_393() As String
            Get
                Return ResourceManager.GetString("Skill_JName_393", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_394() As String
            Get
                Return ResourceManager.GetString("Skill_JName_394", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_395() As String
            Get
                Return ResourceManager.GetString("Skill_JName_395", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_396() As String
            Get
                Return ResourceManager.GetString("Skill_JName_396", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_397() As String
            Get
                Return ResourceManager.GetString("Skill_JName_397", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_398() As String
            Get
                Return ResourceManager.GetString("Skill_JName_398", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_399() As String
            Get
                Return ResourceManager.GetString("Skill_JName_399", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_4() As String
            Get
                Return ResourceManager.GetString("Skill_JName_4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_40() As String
            Get
                Return ResourceManager.GetString("Skill_JName_40", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_400() As String
            Get
                Return ResourceManager.GetString("Skill_JName_400", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_401() As String
            Get
                Return ResourceManager.GetString("Skill_JName_401", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_402() As String
            Get
                Return ResourceManager.GetString("Skill_JName_402", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_403() As String
            Get
                Return ResourceManager.GetString("Skill_JName_403", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_404() As String
            Get
                Return ResourceManager.GetString("Skill_JName_404", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_405() As String
            Get
                Return ResourceManager.GetString("Skill_JName_405", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_406() As String
            Get
                Return ResourceManager.GetString("Skill_JName_406", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_407() As String
            Get
                Return ResourceManager.GetString("Skill_JName_407", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_408() As String
            Get
                Return ResourceManager.GetString("Skill_JName_408", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_409() As String
            Get
                Return ResourceManager.GetString("Skill_JName_409", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_41() As String
            Get
                Return ResourceManager.GetString("Skill_JName_41", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_410() As String
            Get
                Return ResourceManager.GetString("Skill_JName_410", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_411() As String
            Get
                Return ResourceManager.GetString("Skill_JName_411", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_412() As String
            Get
                Return ResourceManager.GetString("Skill_JName_412", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_413() As String
            Get
                Return ResourceManager.GetString("Skill_JName_413", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_414() As String
            Get
                Return ResourceManager.GetString("Skill_JName_414", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_415() As String
            Get
                Return ResourceManager.GetString("Skill_JName_415", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_416() As String
            Get
                Return ResourceManager.GetString("Skill_JName_416", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_417() As String
            Get
                Return ResourceManager.GetString("Skill_JName_417", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_418() As String
            Get
                Return ResourceManager.GetString("Skill_JName_418", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_419() As String
            Get
                Return ResourceManager.GetString("Skill_JName_419", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_42() As String
            Get
                Return ResourceManager.GetString("Skill_JName_42", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_420() As String
            Get
                Return ResourceManager.GetString("Skill_JName_420", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_421() As String
            Get
                Return ResourceManager.GetString("Skill_JName_421", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_422() As String
            Get
                Return ResourceManager.GetString("Skill_JName_422", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_423() As String
            Get
                Return ResourceManager.GetString("Skill_JName_423", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_424() As String
            Get
                Return ResourceManager.GetString("Skill_JName_424", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_425() As String
            Get
                Return ResourceManager.GetString("Skill_JName_425", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_426() As String
            Get
                Return ResourceManager.GetString("Skill_JName_426", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_427() As String
            Get
                Return ResourceManager.GetString("Skill_JName_427", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_428() As String
            Get
                Return ResourceManager.GetString("Skill_JName_428", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_429() As String
            Get
                Return ResourceManager.GetString("Skill_JName_429", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_43() As String
            Get
                Return ResourceManager.GetString("Skill_JName_43", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_430() As String
            Get
                Return ResourceManager.GetString("Skill_JName_430", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_431() As String
            Get
                Return ResourceManager.GetString("Skill_JName_431", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_432() As String
            Get
                Return ResourceManager.GetString("Skill_JName_432", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_433() As String
            Get
                Return ResourceManager.GetString("Skill_JName_433", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_434() As String
            Get
                Return ResourceManager.GetString("Skill_JName_434", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_435() As String
            Get
                Return ResourceManager.GetString("Skill_JName_435", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_436() As String
            Get
                Return ResourceManager.GetString("Skill_JName_436", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_437() As String
            Get
                Return ResourceManager.GetString("Skill_JName_437", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_438() As String
            Get
                Return ResourceManager.GetString("Skill_JName_438", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_439() As String
            Get
                Return ResourceManager.GetString("Skill_JName_439", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_44() As String
            Get
                Return ResourceManager.GetString("Skill_JName_44", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_440() As String
            Get
                Return ResourceManager.GetString("Skill_JName_440", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_441() As String
            Get
                Return ResourceManager.GetString("Skill_JName_441", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_442() As String
            Get
                Return ResourceManager.GetString("Skill_JName_442", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_443() As String
            Get
                Return ResourceManager.GetString("Skill_JName_443", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_444() As String
            Get
                Return ResourceManager.GetString("Skill_JName_444", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_445() As String
            Get
                Return ResourceManager.GetString("Skill_JName_445", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_446() As String
            Get
                Return ResourceManager.GetString("Skill_JName_446", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_447() As String
            Get
                Return ResourceManager.GetString("Skill_JName_447", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_448() As String
            Get
                Return ResourceManager.GetString("Skill_JName_448", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_449() As String
            Get
                Return ResourceManager.GetString("Skill_JName_449", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_45() As String
            Get
                Return ResourceManager.GetString("Skill_JName_45", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_450() As String
            Get
                Return ResourceManager.GetString("Skill_JName_450", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_451() As String
            Get
                Return ResourceManager.GetString("Skill_JName_451", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_452() As String
            Get
                Return ResourceManager.GetString("Skill_JName_452", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_453() As String
            Get
                Return ResourceManager.GetString("Skill_JName_453", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_454() As String
            Get
                Return ResourceManager.GetString("Skill_JName_454", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_455() As String
            Get
                Return ResourceManager.GetString("Skill_JName_455", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_456() As String
            Get
                Return ResourceManager.GetString("Skill_JName_456", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_457() As String
            Get
                Return ResourceManager.GetString("Skill_JName_457", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_458() As String
            Get
                Return ResourceManager.GetString("Skill_JName_458", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_459() As String
            Get
                Return ResourceManager.GetString("Skill_JName_459", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_46() As String
            Get
                Return ResourceManager.GetString("Skill_JName_46", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_460() As String
            Get
                Return ResourceManager.GetString("Skill_JName_460", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_461() As String
            Get
                Return ResourceManager.GetString("Skill_JName_461", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_462() As String
            Get
                Return ResourceManager.GetString("Skill_JName_462", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_463() As String
            Get
                Return ResourceManager.GetString("Skill_JName_463", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_464() As String
            Get
                Return ResourceManager.GetString("Skill_JName_464", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_465() As String
            Get
                Return ResourceManager.GetString("Skill_JName_465", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_466() As String
            Get
                Return ResourceManager.GetString("Skill_JName_466", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_467() As String
            Get
                Return ResourceManager.GetString("Skill_JName_467", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_47() As String
            Get
                Return ResourceManager.GetString("Skill_JName_47", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_48() As String
            Get
                Return ResourceManager.GetString("Skill_JName_48", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_49() As String
            Get
                Return ResourceManager.GetString("Skill_JName_49", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_5() As String
            Get
                Return ResourceManager.GetString("Skill_JName_5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_50() As String
            Get
                Return ResourceManager.GetString("Skill_JName_50", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_51() As String
            Get
                Return ResourceManager.GetString("Skill_JName_51", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_52() As String
            Get
                Return ResourceManager.GetString("Skill_JName_52", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_53() As String
            Get
                Return ResourceManager.GetString("Skill_JName_53", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_54() As String
            Get
                Return ResourceManager.GetString("Skill_JName_54", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_55() As String
            Get
                Return ResourceManager.GetString("Skill_JName_55", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_56() As String
            Get
                Return ResourceManager.GetString("Skill_JName_56", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_57() As String
            Get
                Return ResourceManager.GetString("Skill_JName_57", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_58() As String
            Get
                Return ResourceManager.GetString("Skill_JName_58", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_59() As String
            Get
                Return ResourceManager.GetString("Skill_JName_59", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_6() As String
            Get
                Return ResourceManager.GetString("Skill_JName_6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_60() As String
            Get
                Return ResourceManager.GetString("Skill_JName_60", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_61() As String
            Get
                Return ResourceManager.GetString("Skill_JName_61", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_62() As String
            Get
                Return ResourceManager.GetString("Skill_JName_62", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_63() As String
            Get
                Return ResourceManager.GetString("Skill_JName_63", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_64() As String
            Get
                Return ResourceManager.GetString("Skill_JName_64", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_65() As String
            Get
                Return ResourceManager.GetString("Skill_JName_65", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_66() As String
            Get
                Return ResourceManager.GetString("Skill_JName_66", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_67() As String
            Get
                Return ResourceManager.GetString("Skill_JName_67", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_68() As String
            Get
                Return ResourceManager.GetString("Skill_JName_68", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_69() As String
            Get
                Return ResourceManager.GetString("Skill_JName_69", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Skill_JName_7() As String
            Get
                Return ResourceManager.GetString("Skill_JName_7", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
