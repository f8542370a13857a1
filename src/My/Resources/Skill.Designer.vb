Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Partial Friend Class Skill
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ROMEditor.Skill", GetType(Skill).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Affect_0() As String
            Get
                Return ResourceManager.GetString("Affect_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_1() As String
            Get
                Return ResourceManager.GetString("Affect_1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_10() As String
            Get
                Return ResourceManager.GetString("Affect_10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_100() As String
            Get
                Return ResourceManager.GetString("Affect_100", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_101() As String
            Get
                Return ResourceManager.GetString("Affect_101", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_102() As String
            Get
                Return ResourceManager.GetString("Affect_102", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_103() As String
            Get
                Return ResourceManager.GetString("Affect_103", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_104() As String
            Get
                Return ResourceManager.GetString("Affect_104", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_105() As String
            Get
                Return ResourceManager.GetString("Affect_105", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_106() As String
            Get
                Return ResourceManager.GetString("Affect_106", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_107() As String
            Get
                Return ResourceManager.GetString("Affect_107", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_108() As String
            Get
                Return ResourceManager.GetString("Affect_108", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_109() As String
            Get
                Return ResourceManager.GetString("Affect_109", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_11() As String
            Get
                Return ResourceManager.GetString("Affect_11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_110() As String
            Get
                Return ResourceManager.GetString("Affect_110", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_111() As String
            Get
                Return ResourceManager.GetString("Affect_111", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_112() As String
            Get
                Return ResourceManager.GetString("Affect_112", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_113() As String
            Get
                Return ResourceManager.GetString("Affect_113", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_114() As String
            Get
                Return ResourceManager.GetString("Affect_114", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_115() As String
            Get
                Return ResourceManager.GetString("Affect_115", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_116() As String
            Get
                Return ResourceManager.GetString("Affect_116", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_117() As String
            Get
                Return ResourceManager.GetString("Affect_117", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_118() As String
            Get
                Return ResourceManager.GetString("Affect_118", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_119() As String
            Get
                Return ResourceManager.GetString("Affect_119", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_12() As String
            Get
                Return ResourceManager.GetString("Affect_12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_120() As String
            Get
                Return ResourceManager.GetString("Affect_120", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_121() As String
            Get
                Return ResourceManager.GetString("Affect_121", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_122() As String
            Get
                Return ResourceManager.GetString("Affect_122", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_123() As String
            Get
                Return ResourceManager.GetString("Affect_123", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_124() As String
            Get
                Return ResourceManager.GetString("Affect_124", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_125() As String
            Get
                Return ResourceManager.GetString("Affect_125", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_126() As String
            Get
                Return ResourceManager.GetString("Affect_126", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_127() As String
            Get
                Return ResourceManager.GetString("Affect_127", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_128() As String
            Get
                Return ResourceManager.GetString("Affect_128", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_129() As String
            Get
                Return ResourceManager.GetString("Affect_129", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_13() As String
            Get
                Return ResourceManager.GetString("Affect_13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_130() As String
            Get
                Return ResourceManager.GetString("Affect_130", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_131() As String
            Get
                Return ResourceManager.GetString("Affect_131", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_132() As String
            Get
                Return ResourceManager.GetString("Affect_132", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_133() As String
            Get
                Return ResourceManager.GetString("Affect_133", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_134() As String
            Get
                Return ResourceManager.GetString("Affect_134", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_135() As String
            Get
                Return ResourceManager.GetString("Affect_135", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_136() As String
            Get
                Return ResourceManager.GetString("Affect_136", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_137() As String
            Get
                Return ResourceManager.GetString("Affect_137", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_138() As String
            Get
                Return ResourceManager.GetString("Affect_138", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_139() As String
            Get
                Return ResourceManager.GetString("Affect_139", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_14() As String
            Get
                Return ResourceManager.GetString("Affect_14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_140() As String
            Get
                Return ResourceManager.GetString("Affect_140", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_141() As String
            Get
                Return ResourceManager.GetString("Affect_141", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_142() As String
            Get
                Return ResourceManager.GetString("Affect_142", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_143() As String
            Get
                Return ResourceManager.GetString("Affect_143", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_144() As String
            Get
                Return ResourceManager.GetString("Affect_144", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_145() As String
            Get
                Return ResourceManager.GetString("Affect_145", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_146() As String
            Get
                Return ResourceManager.GetString("Affect_146", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_147() As String
            Get
                Return ResourceManager.GetString("Affect_147", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_148() As String
            Get
                Return ResourceManager.GetString("Affect_148", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_149() As String
            Get
                Return ResourceManager.GetString("Affect_149", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_15() As String
            Get
                Return ResourceManager.GetString("Affect_15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_150() As String
            Get
                Return ResourceManager.GetString("Affect_150", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_151() As String
            Get
                Return ResourceManager.GetString("Affect_151", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_152() As String
            Get
                Return ResourceManager.GetString("Affect_152", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_153() As String
            Get
                Return ResourceManager.GetString("Affect_153", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_154() As String
            Get
                Return ResourceManager.GetString("Affect_154", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_155() As String
            Get
                Return ResourceManager.GetString("Affect_155", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_156() As String
            Get
                Return ResourceManager.GetString("Affect_156", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_157() As String
            Get
                Return ResourceManager.GetString("Affect_157", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_158() As String
            Get
                Return ResourceManager.GetString("Affect_158", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_159() As String
            Get
                Return ResourceManager.GetString("Affect_159", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_16() As String
            Get
                Return ResourceManager.GetString("Affect_16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_160() As String
            Get
                Return ResourceManager.GetString("Affect_160", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_161() As String
            Get
                Return ResourceManager.GetString("Affect_161", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_162() As String
            Get
                Return ResourceManager.GetString("Affect_162", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_163() As String
            Get
                Return ResourceManager.GetString("Affect_163", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_164() As String
            Get
                Return ResourceManager.GetString("Affect_164", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_165() As String
            Get
                Return ResourceManager.GetString("Affect_165", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_166() As String
            Get
                Return ResourceManager.GetString("Affect_166", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_167() As String
            Get
                Return ResourceManager.GetString("Affect_167", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_168() As String
            Get
                Return ResourceManager.GetString("Affect_168", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_169() As String
            Get
                Return ResourceManager.GetString("Affect_169", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_17() As String
            Get
                Return ResourceManager.GetString("Affect_17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_170() As String
            Get
                Return ResourceManager.GetString("Affect_170", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_171() As String
            Get
                Return ResourceManager.GetString("Affect_171", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_172() As String
            Get
                Return ResourceManager.GetString("Affect_172", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_173() As String
            Get
                Return ResourceManager.GetString("Affect_173", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_174() As String
            Get
                Return ResourceManager.GetString("Affect_174", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_175() As String
            Get
                Return ResourceManager.GetString("Affect_175", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_176() As String
            Get
                Return ResourceManager.GetString("Affect_176", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_177() As String
            Get
                Return ResourceManager.GetString("Affect_177", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_178() As String
            Get
                Return ResourceManager.GetString("Affect_178", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_179() As String
            Get
                Return ResourceManager.GetString("Affect_179", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_18() As String
            Get
                Return ResourceManager.GetString("Affect_18", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_180() As String
            Get
                Return ResourceManager.GetString("Affect_180", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_181() As String
            Get
                Return ResourceManager.GetString("Affect_181", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_182() As String
            Get
                Return ResourceManager.GetString("Affect_182", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_183() As String
            Get
                Return ResourceManager.GetString("Affect_183", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_184() As String
            Get
                Return ResourceManager.GetString("Affect_184", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_185() As String
            Get
                Return ResourceManager.GetString("Affect_185", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_186() As String
            Get
                Return ResourceManager.GetString("Affect_186", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_187() As String
            Get
                Return ResourceManager.GetString("Affect_187", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_188() As String
            Get
                Return ResourceManager.GetString("Affect_188", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_189() As String
            Get
                Return ResourceManager.GetString("Affect_189", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_19() As String
            Get
                Return ResourceManager.GetString("Affect_19", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_190() As String
            Get
                Return ResourceManager.GetString("Affect_190", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_191() As String
            Get
                Return ResourceManager.GetString("Affect_191", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_192() As String
            Get
                Return ResourceManager.GetString("Affect_192", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_193() As String
            Get
                Return ResourceManager.GetString("Affect_193", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_194() As String
            Get
                Return ResourceManager.GetString("Affect_194", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_195() As String
            Get
                Return ResourceManager.GetString("Affect_195", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_196() As String
            Get
                Return ResourceManager.GetString("Affect_196", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_197() As String
            Get
                Return ResourceManager.GetString("Affect_197", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_198() As String
            Get
                Return ResourceManager.GetString("Affect_198", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_199() As String
            Get
                Return ResourceManager.GetString("Affect_199", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_2() As String
            Get
                Return ResourceManager.GetString("Affect_2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_20() As String
            Get
                Return ResourceManager.GetString("Affect_20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_200() As String
            Get
                Return ResourceManager.GetString("Affect_200", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_201() As String
            Get
                Return ResourceManager.GetString("Affect_201", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_202() As String
            Get
                Return ResourceManager.GetString("Affect_202", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_203() As String
            Get
                Return ResourceManager.GetString("Affect_203", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_204() As String
            Get
                Return ResourceManager.GetString("Affect_204", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_205() As String
            Get
                Return ResourceManager.GetString("Affect_205", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_206() As String
            Get
                Return ResourceManager.GetString("Affect_206", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_207() As String
            Get
                Return ResourceManager.GetString("Affect_207", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_208() As String
            Get
                Return ResourceManager.GetString("Affect_208", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_209() As String
            Get
                Return ResourceManager.GetString("Affect_209", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_21() As String
            Get
                Return ResourceManager.GetString("Affect_21", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_210() As String
            Get
                Return ResourceManager.GetString("Affect_210", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_211() As String
            Get
                Return ResourceManager.GetString("Affect_211", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_212() As String
            Get
                Return ResourceManager.GetString("Affect_212", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_213() As String
            Get
                Return ResourceManager.GetString("Affect_213", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_214() As String
            Get
                Return ResourceManager.GetString("Affect_214", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_215() As String
            Get
                Return ResourceManager.GetString("Affect_215", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_216() As String
            Get
                Return ResourceManager.GetString("Affect_216", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_217() As String
            Get
                Return ResourceManager.GetString("Affect_217", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_218() As String
            Get
                Return ResourceManager.GetString("Affect_218", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_219() As String
            Get
                Return ResourceManager.GetString("Affect_219", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_22() As String
            Get
                Return ResourceManager.GetString("Affect_22", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_220() As String
            Get
                Return ResourceManager.GetString("Affect_220", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_221() As String
            Get
                Return ResourceManager.GetString("Affect_221", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_222() As String
            Get
                Return ResourceManager.GetString("Affect_222", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_223() As String
            Get
                Return ResourceManager.GetString("Affect_223", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_224() As String
            Get
                Return ResourceManager.GetString("Affect_224", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_225() As String
            Get
                Return ResourceManager.GetString("Affect_225", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_226() As String
            Get
                Return ResourceManager.GetString("Affect_226", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_227() As String
            Get
                Return ResourceManager.GetString("Affect_227", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_228() As String
            Get
                Return ResourceManager.GetString("Affect_228", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_229() As String
            Get
                Return ResourceManager.GetString("Affect_229", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_23() As String
            Get
                Return ResourceManager.GetString("Affect_23", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_230() As String
            Get
                Return ResourceManager.GetString("Affect_230", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_231() As String
            Get
                Return ResourceManager.GetString("Affect_231", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_232() As String
            Get
                Return ResourceManager.GetString("Affect_232", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_233() As String
            Get
                Return ResourceManager.GetString("Affect_233", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_234() As String
            Get
                Return ResourceManager.GetString("Affect_234", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_235() As String
            Get
                Return ResourceManager.GetString("Affect_235", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_236() As String
            Get
                Return ResourceManager.GetString("Affect_236", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_237() As String
            Get
                Return ResourceManager.GetString("Affect_237", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_238() As String
            Get
                Return ResourceManager.GetString("Affect_238", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_239() As String
            Get
                Return ResourceManager.GetString("Affect_239", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_24() As String
            Get
                Return ResourceManager.GetString("Affect_24", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_240() As String
            Get
                Return ResourceManager.GetString("Affect_240", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_241() As String
            Get
                Return ResourceManager.GetString("Affect_241", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_242() As String
            Get
                Return ResourceManager.GetString("Affect_242", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_243() As String
            Get
                Return ResourceManager.GetString("Affect_243", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_244() As String
            Get
                Return ResourceManager.GetString("Affect_244", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_245() As String
            Get
                Return ResourceManager.GetString("Affect_245", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_246() As String
            Get
                Return ResourceManager.GetString("Affect_246", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_247() As String
            Get
                Return ResourceManager.GetString("Affect_247", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_248() As String
            Get
                Return ResourceManager.GetString("Affect_248", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_249() As String
            Get
                Return ResourceManager.GetString("Affect_249", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_25() As String
            Get
                Return ResourceManager.GetString("Affect_25", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_250() As String
            Get
                Return ResourceManager.GetString("Affect_250", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_251() As String
            Get
                Return ResourceManager.GetString("Affect_251", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_252() As String
            Get
                Return ResourceManager.GetString("Affect_252", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_253() As String
            Get
                Return ResourceManager.GetString("Affect_253", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_254() As String
            Get
                Return ResourceManager.GetString("Affect_254", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_255() As String
            Get
                Return ResourceManager.GetString("Affect_255", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_256() As String
            Get
                Return ResourceManager.GetString("Affect_256", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_257() As String
            Get
                Return ResourceManager.GetString("Affect_257", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_258() As String
            Get
                Return ResourceManager.GetString("Affect_258", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_259() As String
            Get
                Return ResourceManager.GetString("Affect_259", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_26() As String
            Get
                Return ResourceManager.GetString("Affect_26", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_260() As String
            Get
                Return ResourceManager.GetString("Affect_260", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_261() As String
            Get
                Return ResourceManager.GetString("Affect_261", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_262() As String
            Get
                Return ResourceManager.GetString("Affect_262", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_263() As String
            Get
                Return ResourceManager.GetString("Affect_263", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_264() As String
            Get
                Return ResourceManager.GetString("Affect_264", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_265() As String
            Get
                Return ResourceManager.GetString("Affect_265", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_266() As String
            Get
                Return ResourceManager.GetString("Affect_266", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_267() As String
            Get
                Return ResourceManager.GetString("Affect_267", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_268() As String
            Get
                Return ResourceManager.GetString("Affect_268", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_269() As String
            Get
                Return ResourceManager.GetString("Affect_269", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_27() As String
            Get
                Return ResourceManager.GetString("Affect_27", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_270() As String
            Get
                Return ResourceManager.GetString("Affect_270", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_271() As String
            Get
                Return ResourceManager.GetString("Affect_271", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_272() As String
            Get
                Return ResourceManager.GetString("Affect_272", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_273() As String
            Get
                Return ResourceManager.GetString("Affect_273", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_274() As String
            Get
                Return ResourceManager.GetString("Affect_274", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_275() As String
            Get
                Return ResourceManager.GetString("Affect_275", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_276() As String
            Get
                Return ResourceManager.GetString("Affect_276", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_28() As String
            Get
                Return ResourceManager.GetString("Affect_28", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_29() As String
            Get
                Return ResourceManager.GetString("Affect_29", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_3() As String
            Get
                Return ResourceManager.GetString("Affect_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_30() As String
            Get
                Return ResourceManager.GetString("Affect_30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_31() As String
            Get
                Return ResourceManager.GetString("Affect_31", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_32() As String
            Get
                Return ResourceManager.GetString("Affect_32", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_33() As String
            Get
                Return ResourceManager.GetString("Affect_33", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_34() As String
            Get
                Return ResourceManager.GetString("Affect_34", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_35() As String
            Get
                Return ResourceManager.GetString("Affect_35", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_36() As String
            Get
                Return ResourceManager.GetString("Affect_36", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_37() As String
            Get
                Return ResourceManager.GetString("Affect_37", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_38() As String
            Get
                Return ResourceManager.GetString("Affect_38", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_39() As String
            Get
                Return ResourceManager.GetString("Affect_39", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_4() As String
            Get
                Return ResourceManager.GetString("Affect_4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_40() As String
            Get
                Return ResourceManager.GetString("Affect_40", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_41() As String
            Get
                Return ResourceManager.GetString("Affect_41", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_42() As String
            Get
                Return ResourceManager.GetString("Affect_42", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_43() As String
            Get
                Return ResourceManager.GetString("Affect_43", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_44() As String
            Get
                Return ResourceManager.GetString("Affect_44", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_45() As String
            Get
                Return ResourceManager.GetString("Affect_45", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_46() As String
            Get
                Return ResourceManager.GetString("Affect_46", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_47() As String
            Get
                Return ResourceManager.GetString("Affect_47", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_48() As String
            Get
                Return ResourceManager.GetString("Affect_48", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_49() As String
            Get
                Return ResourceManager.GetString("Affect_49", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_5() As String
            Get
                Return ResourceManager.GetString("Affect_5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_50() As String
            Get
                Return ResourceManager.GetString("Affect_50", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_51() As String
            Get
                Return ResourceManager.GetString("Affect_51", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_52() As String
            Get
                Return ResourceManager.GetString("Affect_52", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_53() As String
            Get
                Return ResourceManager.GetString("Affect_53", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_54() As String
            Get
                Return ResourceManager.GetString("Affect_54", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_55() As String
            Get
                Return ResourceManager.GetString("Affect_55", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_56() As String
            Get
                Return ResourceManager.GetString("Affect_56", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_57() As String
            Get
                Return ResourceManager.GetString("Affect_57", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_58() As String
            Get
                Return ResourceManager.GetString("Affect_58", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_59() As String
            Get
                Return ResourceManager.GetString("Affect_59", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_6() As String
            Get
                Return ResourceManager.GetString("Affect_6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_60() As String
            Get
                Return ResourceManager.GetString("Affect_60", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_61() As String
            Get
                Return ResourceManager.GetString("Affect_61", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_62() As String
            Get
                Return ResourceManager.GetString("Affect_62", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_63() As String
            Get
                Return ResourceManager.GetString("Affect_63", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_64() As String
            Get
                Return ResourceManager.GetString("Affect_64", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_65() As String
            Get
                Return ResourceManager.GetString("Affect_65", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_66() As String
            Get
                Return ResourceManager.GetString("Affect_66", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_67() As String
            Get
                Return ResourceManager.GetString("Affect_67", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_68() As String
            Get
                Return ResourceManager.GetString("Affect_68", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_69() As String
            Get
                Return ResourceManager.GetString("Affect_69", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_7() As String
            Get
                Return ResourceManager.GetString("Affect_7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_70() As String
            Get
                Return ResourceManager.GetString("Affect_70", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_71() As String
            Get
                Return ResourceManager.GetString("Affect_71", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_72() As String
            Get
                Return ResourceManager.GetString("Affect_72", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_73() As String
            Get
                Return ResourceManager.GetString("Affect_73", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_74() As String
            Get
                Return ResourceManager.GetString("Affect_74", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_75() As String
            Get
                Return ResourceManager.GetString("Affect_75", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_76() As String
            Get
                Return ResourceManager.GetString("Affect_76", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_77() As String
            Get
                Return ResourceManager.GetString("Affect_77", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_78() As String
            Get
                Return ResourceManager.GetString("Affect_78", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_79() As String
            Get
                Return ResourceManager.GetString("Affect_79", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Affect_8() As String
            Get
                Return ResourceManager.GetString("Affect_8", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
