Namespace My.Resources

    Partial Friend Class Skill

        Friend Shared ReadOnly Property Skill_CName_1() As String
            Get
                Return ResourceManager.GetString("Skill_CName_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_2() As String
            Get
                Return ResourceManager.GetString("Skill_CName_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_10() As String
            Get
                Return ResourceManager.GetString("Skill_CName_10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_11() As String
            Get
                Return ResourceManager.GetString("Skill_CName_11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_12() As String
            Get
                Return ResourceManager.GetString("Skill_CName_12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_13() As String
            Get
                Return ResourceManager.GetString("Skill_CName_13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_14() As String
            Get
                Return ResourceManager.GetString("Skill_CName_14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_15() As String
            Get
                Return ResourceManager.GetString("Skill_CName_15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_16() As String
            Get
                Return ResourceManager.GetString("Skill_CName_16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_17() As String
            Get
                Return ResourceManager.GetString("Skill_CName_17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_18() As String
            Get
                Return ResourceManager.GetString("Skill_CName_18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_19() As String
            Get
                Return ResourceManager.GetString("Skill_CName_19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_20() As String
            Get
                Return ResourceManager.GetString("Skill_CName_20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_21() As String
            Get
                Return ResourceManager.GetString("Skill_CName_21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_22() As String
            Get
                Return ResourceManager.GetString("Skill_CName_22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_23() As String
            Get
                Return ResourceManager.GetString("Skill_CName_23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_24() As String
            Get
                Return ResourceManager.GetString("Skill_CName_24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_25() As String
            Get
                Return ResourceManager.GetString("Skill_CName_25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_26() As String
            Get
                Return ResourceManager.GetString("Skill_CName_26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_27() As String
            Get
                Return ResourceManager.GetString("Skill_CName_27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_100() As String
            Get
                Return ResourceManager.GetString("Skill_CName_100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_101() As String
            Get
                Return ResourceManager.GetString("Skill_CName_101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_102() As String
            Get
                Return ResourceManager.GetString("Skill_CName_102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_103() As String
            Get
                Return ResourceManager.GetString("Skill_CName_103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_104() As String
            Get
                Return ResourceManager.GetString("Skill_CName_104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_105() As String
            Get
                Return ResourceManager.GetString("Skill_CName_105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_106() As String
            Get
                Return ResourceManager.GetString("Skill_CName_106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_107() As String
            Get
                Return ResourceManager.GetString("Skill_CName_107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_108() As String
            Get
                Return ResourceManager.GetString("Skill_CName_108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_109() As String
            Get
                Return ResourceManager.GetString("Skill_CName_109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_110() As String
            Get
                Return ResourceManager.GetString("Skill_CName_110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_111() As String
            Get
                Return ResourceManager.GetString("Skill_CName_111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_112() As String
            Get
                Return ResourceManager.GetString("Skill_CName_112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_113() As String
            Get
                Return ResourceManager.GetString("Skill_CName_113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_114() As String
            Get
                Return ResourceManager.GetString("Skill_CName_114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_115() As String
            Get
                Return ResourceManager.GetString("Skill_CName_115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_116() As String
            Get
                Return ResourceManager.GetString("Skill_CName_116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_117() As String
            Get
                Return ResourceManager.GetString("Skill_CName_117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_118() As String
            Get
                Return ResourceManager.GetString("Skill_CName_118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_119() As String
            Get
                Return ResourceManager.GetString("Skill_CName_119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_120() As String
            Get
                Return ResourceManager.GetString("Skill_CName_120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_121() As String
            Get
                Return ResourceManager.GetString("Skill_CName_121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_122() As String
            Get
                Return ResourceManager.GetString("Skill_CName_122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_123() As String
            Get
                Return ResourceManager.GetString("Skill_CName_123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_124() As String
            Get
                Return ResourceManager.GetString("Skill_CName_124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_125() As String
            Get
                Return ResourceManager.GetString("Skill_CName_125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_126() As String
            Get
                Return ResourceManager.GetString("Skill_CName_126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_127() As String
            Get
                Return ResourceManager.GetString("Skill_CName_127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_128() As String
            Get
                Return ResourceManager.GetString("Skill_CName_128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_129() As String
            Get
                Return ResourceManager.GetString("Skill_CName_129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_130() As String
            Get
                Return ResourceManager.GetString("Skill_CName_130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_131() As String
            Get
                Return ResourceManager.GetString("Skill_CName_131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_132() As String
            Get
                Return ResourceManager.GetString("Skill_CName_132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_133() As String
            Get
                Return ResourceManager.GetString("Skill_CName_133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_134() As String
            Get
                Return ResourceManager.GetString("Skill_CName_134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_135() As String
            Get
                Return ResourceManager.GetString("Skill_CName_135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_136() As String
            Get
                Return ResourceManager.GetString("Skill_CName_136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_137() As String
            Get
                Return ResourceManager.GetString("Skill_CName_137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_138() As String
            Get
                Return ResourceManager.GetString("Skill_CName_138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_139() As String
            Get
                Return ResourceManager.GetString("Skill_CName_139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_140() As String
            Get
                Return ResourceManager.GetString("Skill_CName_140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_141() As String
            Get
                Return ResourceManager.GetString("Skill_CName_141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_142() As String
            Get
                Return ResourceManager.GetString("Skill_CName_142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_143() As String
            Get
                Return ResourceManager.GetString("Skill_CName_143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_144() As String
            Get
                Return ResourceManager.GetString("Skill_CName_144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_145() As String
            Get
                Return ResourceManager.GetString("Skill_CName_145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_146() As String
            Get
                Return ResourceManager.GetString("Skill_CName_146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_147() As String
            Get
                Return ResourceManager.GetString("Skill_CName_147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_148() As String
            Get
                Return ResourceManager.GetString("Skill_CName_148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_149() As String
            Get
                Return ResourceManager.GetString("Skill_CName_149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_150() As String
            Get
                Return ResourceManager.GetString("Skill_CName_150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_151() As String
            Get
                Return ResourceManager.GetString("Skill_CName_151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_152() As String
            Get
                Return ResourceManager.GetString("Skill_CName_152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_153() As String
            Get
                Return ResourceManager.GetString("Skill_CName_153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_154() As String
            Get
                Return ResourceManager.GetString("Skill_CName_154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_155() As String
            Get
                Return ResourceManager.GetString("Skill_CName_155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_156() As String
            Get
                Return ResourceManager.GetString("Skill_CName_156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_157() As String
            Get
                Return ResourceManager.GetString("Skill_CName_157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_158() As String
            Get
                Return ResourceManager.GetString("Skill_CName_158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_159() As String
            Get
                Return ResourceManager.GetString("Skill_CName_159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_160() As String
            Get
                Return ResourceManager.GetString("Skill_CName_160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_161() As String
            Get
                Return ResourceManager.GetString("Skill_CName_161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_162() As String
            Get
                Return ResourceManager.GetString("Skill_CName_162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_163() As String
            Get
                Return ResourceManager.GetString("Skill_CName_163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_164() As String
            Get
                Return ResourceManager.GetString("Skill_CName_164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_165() As String
            Get
                Return ResourceManager.GetString("Skill_CName_165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_166() As String
            Get
                Return ResourceManager.GetString("Skill_CName_166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_167() As String
            Get
                Return ResourceManager.GetString("Skill_CName_167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_168() As String
            Get
                Return ResourceManager.GetString("Skill_CName_168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_169() As String
            Get
                Return ResourceManager.GetString("Skill_CName_169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_170() As String
            Get
                Return ResourceManager.GetString("Skill_CName_170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_171() As String
            Get
                Return ResourceManager.GetString("Skill_CName_171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_172() As String
            Get
                Return ResourceManager.GetString("Skill_CName_172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_173() As String
            Get
                Return ResourceManager.GetString("Skill_CName_173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_174() As String
            Get
                Return ResourceManager.GetString("Skill_CName_174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_175() As String
            Get
                Return ResourceManager.GetString("Skill_CName_175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_176() As String
            Get
                Return ResourceManager.GetString("Skill_CName_176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_177() As String
            Get
                Return ResourceManager.GetString("Skill_CName_177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_178() As String
            Get
                Return ResourceManager.GetString("Skill_CName_178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_179() As String
            Get
                Return ResourceManager.GetString("Skill_CName_179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_180() As String
            Get
                Return ResourceManager.GetString("Skill_CName_180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_181() As String
            Get
                Return ResourceManager.GetString("Skill_CName_181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_182() As String
            Get
                Return ResourceManager.GetString("Skill_CName_182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_183() As String
            Get
                Return ResourceManager.GetString("Skill_CName_183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_184() As String
            Get
                Return ResourceManager.GetString("Skill_CName_184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_185() As String
            Get
                Return ResourceManager.GetString("Skill_CName_185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_186() As String
            Get
                Return ResourceManager.GetString("Skill_CName_186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_187() As String
            Get
                Return ResourceManager.GetString("Skill_CName_187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_188() As String
            Get
                Return ResourceManager.GetString("Skill_CName_188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_189() As String
            Get
                Return ResourceManager.GetString("Skill_CName_189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_190() As String
            Get
                Return ResourceManager.GetString("Skill_CName_190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_191() As String
            Get
                Return ResourceManager.GetString("Skill_CName_191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_192() As String
            Get
                Return ResourceManager.GetString("Skill_CName_192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_193() As String
            Get
                Return ResourceManager.GetString("Skill_CName_193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_194() As String
            Get
                Return ResourceManager.GetString("Skill_CName_194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_195() As String
            Get
                Return ResourceManager.GetString("Skill_CName_195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_196() As String
            Get
                Return ResourceManager.GetString("Skill_CName_196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_197() As String
            Get
                Return ResourceManager.GetString("Skill_CName_197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_198() As String
            Get
                Return ResourceManager.GetString("Skill_CName_198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_199() As String
            Get
                Return ResourceManager.GetString("Skill_CName_199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_200() As String
            Get
                Return ResourceManager.GetString("Skill_CName_200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_201() As String
            Get
                Return ResourceManager.GetString("Skill_CName_201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_202() As String
            Get
                Return ResourceManager.GetString("Skill_CName_202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_203() As String
            Get
                Return ResourceManager.GetString("Skill_CName_203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_204() As String
            Get
                Return ResourceManager.GetString("Skill_CName_204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_205() As String
            Get
                Return ResourceManager.GetString("Skill_CName_205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_206() As String
            Get
                Return ResourceManager.GetString("Skill_CName_206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_207() As String
            Get
                Return ResourceManager.GetString("Skill_CName_207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_208() As String
            Get
                Return ResourceManager.GetString("Skill_CName_208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_209() As String
            Get
                Return ResourceManager.GetString("Skill_CName_209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_210() As String
            Get
                Return ResourceManager.GetString("Skill_CName_210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_211() As String
            Get
                Return ResourceManager.GetString("Skill_CName_211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_212() As String
            Get
                Return ResourceManager.GetString("Skill_CName_212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_213() As String
            Get
                Return ResourceManager.GetString("Skill_CName_213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_214() As String
            Get
                Return ResourceManager.GetString("Skill_CName_214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_215() As String
            Get
                Return ResourceManager.GetString("Skill_CName_215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_216() As String
            Get
                Return ResourceManager.GetString("Skill_CName_216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_217() As String
            Get
                Return ResourceManager.GetString("Skill_CName_217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_218() As String
            Get
                Return ResourceManager.GetString("Skill_CName_218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_219() As String
            Get
                Return ResourceManager.GetString("Skill_CName_219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_220() As String
            Get
                Return ResourceManager.GetString("Skill_CName_220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_221() As String
            Get
                Return ResourceManager.GetString("Skill_CName_221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_222() As String
            Get
                Return ResourceManager.GetString("Skill_CName_222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_223() As String
            Get
                Return ResourceManager.GetString("Skill_CName_223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_224() As String
            Get
                Return ResourceManager.GetString("Skill_CName_224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_225() As String
            Get
                Return ResourceManager.GetString("Skill_CName_225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_226() As String
            Get
                Return ResourceManager.GetString("Skill_CName_226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_227() As String
            Get
                Return ResourceManager.GetString("Skill_CName_227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_228() As String
            Get
                Return ResourceManager.GetString("Skill_CName_228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_229() As String
            Get
                Return ResourceManager.GetString("Skill_CName_229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_230() As String
            Get
                Return ResourceManager.GetString("Skill_CName_230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_231() As String
            Get
                Return ResourceManager.GetString("Skill_CName_231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_232() As String
            Get
                Return ResourceManager.GetString("Skill_CName_232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_233() As String
            Get
                Return ResourceManager.GetString("Skill_CName_233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_234() As String
            Get
                Return ResourceManager.GetString("Skill_CName_234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_235() As String
            Get
                Return ResourceManager.GetString("Skill_CName_235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_236() As String
            Get
                Return ResourceManager.GetString("Skill_CName_236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_237() As String
            Get
                Return ResourceManager.GetString("Skill_CName_237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_238() As String
            Get
                Return ResourceManager.GetString("Skill_CName_238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_239() As String
            Get
                Return ResourceManager.GetString("Skill_CName_239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_240() As String
            Get
                Return ResourceManager.GetString("Skill_CName_240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_241() As String
            Get
                Return ResourceManager.GetString("Skill_CName_241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_242() As String
            Get
                Return ResourceManager.GetString("Skill_CName_242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_243() As String
            Get
                Return ResourceManager.GetString("Skill_CName_243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_244() As String
            Get
                Return ResourceManager.GetString("Skill_CName_244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_245() As String
            Get
                Return ResourceManager.GetString("Skill_CName_245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_246() As String
            Get
                Return ResourceManager.GetString("Skill_CName_246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_247() As String
            Get
                Return ResourceManager.GetString("Skill_CName_247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_248() As String
            Get
                Return ResourceManager.GetString("Skill_CName_248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_249() As String
            Get
                Return ResourceManager.GetString("Skill_CName_249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_250() As String
            Get
                Return ResourceManager.GetString("Skill_CName_250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_251() As String
            Get
                Return ResourceManager.GetString("Skill_CName_251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_252() As String
            Get
                Return ResourceManager.GetString("Skill_CName_252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_253() As String
            Get
                Return ResourceManager.GetString("Skill_CName_253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_254() As String
            Get
                Return ResourceManager.GetString("Skill_CName_254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_255() As String
            Get
                Return ResourceManager.GetString("Skill_CName_255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_256() As String
            Get
                Return ResourceManager.GetString("Skill_CName_256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_257() As String
            Get
                Return ResourceManager.GetString("Skill_CName_257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_258() As String
            Get
                Return ResourceManager.GetString("Skill_CName_258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_259() As String
            Get
                Return ResourceManager.GetString("Skill_CName_259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_260() As String
            Get
                Return ResourceManager.GetString("Skill_CName_260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_261() As String
            Get
                Return ResourceManager.GetString("Skill_CName_261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_262() As String
            Get
                Return ResourceManager.GetString("Skill_CName_262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_263() As String
            Get
                Return ResourceManager.GetString("Skill_CName_263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_264() As String
            Get
                Return ResourceManager.GetString("Skill_CName_264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_265() As String
            Get
                Return ResourceManager.GetString("Skill_CName_265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_266() As String
            Get
                Return ResourceManager.GetString("Skill_CName_266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_267() As String
            Get
                Return ResourceManager.GetString("Skill_CName_267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_268() As String
            Get
                Return ResourceManager.GetString("Skill_CName_268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_269() As String
            Get
                Return ResourceManager.GetString("Skill_CName_269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_270() As String
            Get
                Return ResourceManager.GetString("Skill_CName_270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_271() As String
            Get
                Return ResourceManager.GetString("Skill_CName_271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_272() As String
            Get
                Return ResourceManager.GetString("Skill_CName_272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_273() As String
            Get
                Return ResourceManager.GetString("Skill_CName_273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_80() As String
            Get
                Return ResourceManager.GetString("Affect_80", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_81() As String
            Get
                Return ResourceManager.GetString("Affect_81", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_82() As String
            Get
                Return ResourceManager.GetString("Affect_82", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_83() As String
            Get
                Return ResourceManager.GetString("Affect_83", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_84() As String
            Get
                Return ResourceManager.GetString("Affect_84", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_85() As String
            Get
                Return ResourceManager.GetString("Affect_85", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_86() As String
            Get
                Return ResourceManager.GetString("Affect_86", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_87() As String
            Get
                Return ResourceManager.GetString("Affect_87", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_88() As String
            Get
                Return ResourceManager.GetString("Affect_88", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_89() As String
            Get
                Return ResourceManager.GetString("Affect_89", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_9() As String
            Get
                Return ResourceManager.GetString("Affect_9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_90() As String
            Get
                Return ResourceManager.GetString("Affect_90", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_91() As String
            Get
                Return ResourceManager.GetString("Affect_91", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_92() As String
            Get
                Return ResourceManager.GetString("Affect_92", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_93() As String
            Get
                Return ResourceManager.GetString("Affect_93", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_94() As String
            Get
                Return ResourceManager.GetString("Affect_94", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_95() As String
            Get
                Return ResourceManager.GetString("Affect_95", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_96() As String
            Get
                Return ResourceManager.GetString("Affect_96", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_97() As String
            Get
                Return ResourceManager.GetString("Affect_97", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_98() As String
            Get
                Return ResourceManager.GetString("Affect_98", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Affect_99() As String
            Get
                Return ResourceManager.GetString("Affect_99", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_0() As String
            Get
                Return ResourceManager.GetString("Contest_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_1() As String
            Get
                Return ResourceManager.GetString("Contest_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_2() As String
            Get
                Return ResourceManager.GetString("Contest_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_3() As String
            Get
                Return ResourceManager.GetString("Contest_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_4() As String
            Get
                Return ResourceManager.GetString("Contest_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_5() As String
            Get
                Return ResourceManager.GetString("Contest_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_6() As String
            Get
                Return ResourceManager.GetString("Contest_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_7() As String
            Get
                Return ResourceManager.GetString("Contest_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_8() As String
            Get
                Return ResourceManager.GetString("Contest_8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_9() As String
            Get
                Return ResourceManager.GetString("Contest_9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_10() As String
            Get
                Return ResourceManager.GetString("Contest_10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_11() As String
            Get
                Return ResourceManager.GetString("Contest_11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_12() As String
            Get
                Return ResourceManager.GetString("Contest_12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_13() As String
            Get
                Return ResourceManager.GetString("Contest_13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_14() As String
            Get
                Return ResourceManager.GetString("Contest_14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_15() As String
            Get
                Return ResourceManager.GetString("Contest_15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_16() As String
            Get
                Return ResourceManager.GetString("Contest_16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_17() As String
            Get
                Return ResourceManager.GetString("Contest_17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_18() As String
            Get
                Return ResourceManager.GetString("Contest_18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_19() As String
            Get
                Return ResourceManager.GetString("Contest_19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_20() As String
            Get
                Return ResourceManager.GetString("Contest_20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_21() As String
            Get
                Return ResourceManager.GetString("Contest_21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_22() As String
            Get
                Return ResourceManager.GetString("Contest_22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contest_23() As String
            Get
                Return ResourceManager.GetString("Contest_23", resourceCulture)
            End Get
        End Property

    End Class

End Namespace
