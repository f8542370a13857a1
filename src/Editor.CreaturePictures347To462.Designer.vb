Partial Friend Class Editor

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_347() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_347", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_348() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_348", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_349() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_349", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_350() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_350", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_351() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_351", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_352() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_352", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_353() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_353", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_354() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_354", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_355() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_355", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_356() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_356", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_357() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_357", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_358() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_358", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_359() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_359", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_360() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_360", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_361() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_361", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_362() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_362", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_363() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_363", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_364() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_364", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_365() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_365", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_366() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_366", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_367() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_367", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_368() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_368", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_369() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_369", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_370() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_370", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_371() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_371", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_372() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_372", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_373() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_373", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_374() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_374", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_375() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_375", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_376() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_376", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_377() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_377", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_378() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_378", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_379() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_379", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_380() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_380", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_381() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_381", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_382() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_382", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_383() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_383", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_384() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_384", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_385() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_385", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_386() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_386", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_387() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_387", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_388() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_388", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_389() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_389", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_390() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_390", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_391() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_391", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_392() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_392", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_393() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_393", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_394() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_394", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_395() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_395", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_396() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_396", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_397() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_397", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_398() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_398", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_399() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_399", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_400() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_400", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_401() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_401", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_402() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_402", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_403() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_403", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_404() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_404", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_405() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_405", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_406() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_406", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_407() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_407", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_408() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_408", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_409() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_409", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_410() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_410", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_411() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_411", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_412() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_412", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_413() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_413", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_414() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_414", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_415() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_415", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_416() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_416", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_417() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_417", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_418() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_418", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_419() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_419", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_420() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_420", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_421() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_421", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_422() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_422", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_423() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_423", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_424() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_424", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_425() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_425", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_426() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_426", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_427() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_427", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_428() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_428", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_429() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_429", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_430() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_430", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_431() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_431", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_432() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_432", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_433() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_433", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_434() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_434", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_435() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_435", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_436() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_436", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_437() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_437", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_438() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_438", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_439() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_439", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_440() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_440", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_441() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_441", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_442() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_442", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_443() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_443", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_444() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_444", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_445() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_445", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_446() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_446", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_447() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_447", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_448() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_448", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_449() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_449", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_450() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_450", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_451() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_451", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_452() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_452", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_453() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_453", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_454() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_454", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_455() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_455", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_456() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_456", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_457() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_457", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_458() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_458", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_459() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_459", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_460() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_460", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_461() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_461", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_462() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_462", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

End Class
