Option Strict On
Option Explicit On


'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
Partial Friend Class Editor

    Friend Shared ReadOnly Property [PM_231]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_231", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_232]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_232", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_233]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_233", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_234]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_234", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_235]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_235", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_236]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_236", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_237]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_237", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_238]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_238", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_239]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_239", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_240]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_240", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_241]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_241", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_242]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_242", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_243]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_243", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_244]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_244", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_245]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_245", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_246]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_246", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_247]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_247", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_248]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_248", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_249]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_249", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_250]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_250", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_251]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_251", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_252]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_252", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_253]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_253", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_254]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_254", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_255]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_255", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_256]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_256", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_257]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_257", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_258]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_258", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_259]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_259", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_260]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_260", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_261]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_261", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_262]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_262", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_263]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_263", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_264]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_264", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_265]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_265", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_266]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_266", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_267]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_267", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_268]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_268", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_269]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_269", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_270]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_270", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_271]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_271", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_272]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_272", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_273]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_273", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_274]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_274", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_275]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_275", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_276]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_276", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_277]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_277", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_278]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_278", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_279]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_279", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_280]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_280", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_281]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_281", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_282]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_282", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_283]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_283", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_284]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_284", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_285]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_285", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_286]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_286", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_287]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_287", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_288]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_288", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_289]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_289", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_290]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_290", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_291]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_291", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_292]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_292", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_293]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_293", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_294]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_294", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_295]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_295", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_296]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_296", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_297]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_297", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_298]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_298", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_299]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_299", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_300]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_300", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_301]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_301", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_302]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_302", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_303]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_303", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_304]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_304", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_305]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_305", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_306]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_306", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_307]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_307", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_308]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_308", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_309]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_309", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_310]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_310", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_311]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_311", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_312]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_312", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_313]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_313", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_314]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_314", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_315]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_315", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_316]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_316", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_317]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_317", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_318]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_318", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_319]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_319", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_320]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_320", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_321]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_321", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_322]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_322", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_323]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_323", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_324]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_324", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_325]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_325", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_326]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_326", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_327]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_327", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_328]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_328", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_329]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_329", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_330]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_330", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_331]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_331", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_332]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_332", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_333]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_333", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_334]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_334", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_335]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_335", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_336]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_336", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_337]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_337", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_338]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_338", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_339]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_339", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_340]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_340", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_341]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_341", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_342]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_342", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_343]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_343", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_344]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_344", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_345]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_345", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property [PM_346]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_346", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Class
