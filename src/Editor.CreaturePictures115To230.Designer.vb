Option Strict Off
Option Explicit On

Partial Friend Class Editor

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_115() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_115", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_116() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_116", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_117() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_117", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_118() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_118", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_119() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_119", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_120() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_120", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_121() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_121", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_122() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_122", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_123() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_123", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_124() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_124", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_125() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_125", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_126() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_126", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_127() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_127", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_128() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_128", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_129() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_129", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_130() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_130", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_131() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_131", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_132() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_132", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_133() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_133", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_134() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_134", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_135() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_135", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_136() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_136", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_137() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_137", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_138() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_138", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_139() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_139", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_140() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_140", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_141() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_141", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_142() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_142", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_143() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_143", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_144() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_144", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_145() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_145", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_146() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_146", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_147() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_147", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_148() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_148", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_149() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_149", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_150() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_150", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_151() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_151", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_152() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_152", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_153() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_153", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_154() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_154", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_155() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_155", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_156() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_156", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_157() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_157", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_158() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_158", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_159() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_159", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_160() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_160", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_161", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_162() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_162", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_163() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_163", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_164() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_164", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_165() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_165", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_166() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_166", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_167() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_167", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_168() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_168", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_169() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_169", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_170() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_170", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_171() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_171", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_172() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_172", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_173() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_173", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_174() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_174", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_175() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_175", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_176() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_176", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_177() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_177", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_178() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_178", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_179() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_179", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_180() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_180", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_181() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_181", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_182() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_182", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_183() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_183", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_184() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_184", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_185() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_185", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_186() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_186", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_187() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_187", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_188() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_188", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_189() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_189", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_190() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_190", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_191() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_191", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_192() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_192", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_193() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_193", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_194() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_194", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_195() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_195", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_196() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_196", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_197() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_197", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_198() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_198", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_199() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_199", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_200() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_200", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_201() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_201", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_202() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_202", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_203() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_203", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_204() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_204", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_205() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_205", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_206() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_206", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_207() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_207", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_208() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_208", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_209() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_209", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_210() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_210", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_211() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_211", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_212() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_212", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_213() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_213", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_214() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_214", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_215() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_215", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_216() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_216", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_217() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_217", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_218() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_218", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_219() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_219", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_220() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_220", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_221() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_221", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_222() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_222", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_223() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_223", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_224() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_224", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_225() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_225", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_226() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_226", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_227() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_227", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_228() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_228", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_229() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_229", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property PM_230() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_230", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Class
