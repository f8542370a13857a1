Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Class Skill

        Friend Shared ReadOnly Property Skill_CName_65() As String
            Get
                Return ResourceManager.GetString("Skill_CName_65", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_66() As String
            Get
                Return ResourceManager.GetString("Skill_CName_66", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_67() As String
            Get
                Return ResourceManager.GetString("Skill_CName_67", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_68() As String
            Get
                Return ResourceManager.GetString("Skill_CName_68", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_69() As String
            Get
                Return ResourceManager.GetString("Skill_CName_69", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_7() As String
            Get
                Return ResourceManager.GetString("Skill_CName_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_70() As String
            Get
                Return ResourceManager.GetString("Skill_CName_70", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_71() As String
            Get
                Return ResourceManager.GetString("Skill_CName_71", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_72() As String
            Get
                Return ResourceManager.GetString("Skill_CName_72", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_73() As String
            Get
                Return ResourceManager.GetString("Skill_CName_73", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_74() As String
            Get
                Return ResourceManager.GetString("Skill_CName_74", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_75() As String
            Get
                Return ResourceManager.GetString("Skill_CName_75", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_76() As String
            Get
                Return ResourceManager.GetString("Skill_CName_76", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_77() As String
            Get
                Return ResourceManager.GetString("Skill_CName_77", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_78() As String
            Get
                Return ResourceManager.GetString("Skill_CName_78", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_79() As String
            Get
                Return ResourceManager.GetString("Skill_CName_79", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_8() As String
            Get
                Return ResourceManager.GetString("Skill_CName_8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_80() As String
            Get
                Return ResourceManager.GetString("Skill_CName_80", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_81() As String
            Get
                Return ResourceManager.GetString("Skill_CName_81", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_82() As String
            Get
                Return ResourceManager.GetString("Skill_CName_82", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_83() As String
            Get
                Return ResourceManager.GetString("Skill_CName_83", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_84() As String
            Get
                Return ResourceManager.GetString("Skill_CName_84", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_85() As String
            Get
                Return ResourceManager.GetString("Skill_CName_85", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_86() As String
            Get
                Return ResourceManager.GetString("Skill_CName_86", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_87() As String
            Get
                Return ResourceManager.GetString("Skill_CName_87", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_88() As String
            Get
                Return ResourceManager.GetString("Skill_CName_88", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_89() As String
            Get
                Return ResourceManager.GetString("Skill_CName_89", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_9() As String
            Get
                Return ResourceManager.GetString("Skill_CName_9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_90() As String
            Get
                Return ResourceManager.GetString("Skill_CName_90", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_91() As String
            Get
                Return ResourceManager.GetString("Skill_CName_91", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_92() As String
            Get
                Return ResourceManager.GetString("Skill_CName_92", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_93() As String
            Get
                Return ResourceManager.GetString("Skill_CName_93", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_94() As String
            Get
                Return ResourceManager.GetString("Skill_CName_94", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_95() As String
            Get
                Return ResourceManager.GetString("Skill_CName_95", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_96() As String
            Get
                Return ResourceManager.GetString("Skill_CName_96", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_97() As String
            Get
                Return ResourceManager.GetString("Skill_CName_97", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_98() As String
            Get
                Return ResourceManager.GetString("Skill_CName_98", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_CName_99() As String
            Get
                Return ResourceManager.GetString("Skill_CName_99", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_1() As String
            Get
                Return ResourceManager.GetString("Skill_Des_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_10() As String
            Get
                Return ResourceManager.GetString("Skill_Des_10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_100() As String
            Get
                Return ResourceManager.GetString("Skill_Des_100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_101() As String
            Get
                Return ResourceManager.GetString("Skill_Des_101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_102() As String
            Get
                Return ResourceManager.GetString("Skill_Des_102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_103() As String
            Get
                Return ResourceManager.GetString("Skill_Des_103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_104() As String
            Get
                Return ResourceManager.GetString("Skill_Des_104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_105() As String
            Get
                Return ResourceManager.GetString("Skill_Des_105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_106() As String
            Get
                Return ResourceManager.GetString("Skill_Des_106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_107() As String
            Get
                Return ResourceManager.GetString("Skill_Des_107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_108() As String
            Get
                Return ResourceManager.GetString("Skill_Des_108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_109() As String
            Get
                Return ResourceManager.GetString("Skill_Des_109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_11() As String
            Get
                Return ResourceManager.GetString("Skill_Des_11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_110() As String
            Get
                Return ResourceManager.GetString("Skill_Des_110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_111() As String
            Get
                Return ResourceManager.GetString("Skill_Des_111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_112() As String
            Get
                Return ResourceManager.GetString("Skill_Des_112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_113() As String
            Get
                Return ResourceManager.GetString("Skill_Des_113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_114() As String
            Get
                Return ResourceManager.GetString("Skill_Des_114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_115() As String
            Get
                Return ResourceManager.GetString("Skill_Des_115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_116() As String
            Get
                Return ResourceManager.GetString("Skill_Des_116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_117() As String
            Get
                Return ResourceManager.GetString("Skill_Des_117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_118() As String
            Get
                Return ResourceManager.GetString("Skill_Des_118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_119() As String
            Get
                Return ResourceManager.GetString("Skill_Des_119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_12() As String
            Get
                Return ResourceManager.GetString("Skill_Des_12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_120() As String
            Get
                Return ResourceManager.GetString("Skill_Des_120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_121() As String
            Get
                Return ResourceManager.GetString("Skill_Des_121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_122() As String
            Get
                Return ResourceManager.GetString("Skill_Des_122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_123() As String
            Get
                Return ResourceManager.GetString("Skill_Des_123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_124() As String
            Get
                Return ResourceManager.GetString("Skill_Des_124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_125() As String
            Get
                Return ResourceManager.GetString("Skill_Des_125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_126() As String
            Get
                Return ResourceManager.GetString("Skill_Des_126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_127() As String
            Get
                Return ResourceManager.GetString("Skill_Des_127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_128() As String
            Get
                Return ResourceManager.GetString("Skill_Des_128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_129() As String
            Get
                Return ResourceManager.GetString("Skill_Des_129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_13() As String
            Get
                Return ResourceManager.GetString("Skill_Des_13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_130() As String
            Get
                Return ResourceManager.GetString("Skill_Des_130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_131() As String
            Get
                Return ResourceManager.GetString("Skill_Des_131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_132() As String
            Get
                Return ResourceManager.GetString("Skill_Des_132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_133() As String
            Get
                Return ResourceManager.GetString("Skill_Des_133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_134() As String
            Get
                Return ResourceManager.GetString("Skill_Des_134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_135() As String
            Get
                Return ResourceManager.GetString("Skill_Des_135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_136() As String
            Get
                Return ResourceManager.GetString("Skill_Des_136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_137() As String
            Get
                Return ResourceManager.GetString("Skill_Des_137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_138() As String
            Get
                Return ResourceManager.GetString("Skill_Des_138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_139() As String
            Get
                Return ResourceManager.GetString("Skill_Des_139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_14() As String
            Get
                Return ResourceManager.GetString("Skill_Des_14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_140() As String
            Get
                Return ResourceManager.GetString("Skill_Des_140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_141() As String
            Get
                Return ResourceManager.GetString("Skill_Des_141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_142() As String
            Get
                Return ResourceManager.GetString("Skill_Des_142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_143() As String
            Get
                Return ResourceManager.GetString("Skill_Des_143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_144() As String
            Get
                Return ResourceManager.GetString("Skill_Des_144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_145() As String
            Get
                Return ResourceManager.GetString("Skill_Des_145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_146() As String
            Get
                Return ResourceManager.GetString("Skill_Des_146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_147() As String
            Get
                Return ResourceManager.GetString("Skill_Des_147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_148() As String
            Get
                Return ResourceManager.GetString("Skill_Des_148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_149() As String
            Get
                Return ResourceManager.GetString("Skill_Des_149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_15() As String
            Get
                Return ResourceManager.GetString("Skill_Des_15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_150() As String
            Get
                Return ResourceManager.GetString("Skill_Des_150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_151() As String
            Get
                Return ResourceManager.GetString("Skill_Des_151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_152() As String
            Get
                Return ResourceManager.GetString("Skill_Des_152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_153() As String
            Get
                Return ResourceManager.GetString("Skill_Des_153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_154() As String
            Get
                Return ResourceManager.GetString("Skill_Des_154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_155() As String
            Get
                Return ResourceManager.GetString("Skill_Des_155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_156() As String
            Get
                Return ResourceManager.GetString("Skill_Des_156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_157() As String
            Get
                Return ResourceManager.GetString("Skill_Des_157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_158() As String
            Get
                Return ResourceManager.GetString("Skill_Des_158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_159() As String
            Get
                Return ResourceManager.GetString("Skill_Des_159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_16() As String
            Get
                Return ResourceManager.GetString("Skill_Des_16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_160() As String
            Get
                Return ResourceManager.GetString("Skill_Des_160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_161() As String
            Get
                Return ResourceManager.GetString("Skill_Des_161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_162() As String
            Get
                Return ResourceManager.GetString("Skill_Des_162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_163() As String
            Get
                Return ResourceManager.GetString("Skill_Des_163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_164() As String
            Get
                Return ResourceManager.GetString("Skill_Des_164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_165() As String
            Get
                Return ResourceManager.GetString("Skill_Des_165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_166() As String
            Get
                Return ResourceManager.GetString("Skill_Des_166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_167() As String
            Get
                Return ResourceManager.GetString("Skill_Des_167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_168() As String
            Get
                Return ResourceManager.GetString("Skill_Des_168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_169() As String
            Get
                Return ResourceManager.GetString("Skill_Des_169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_17() As String
            Get
                Return ResourceManager.GetString("Skill_Des_17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_170() As String
            Get
                Return ResourceManager.GetString("Skill_Des_170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_171() As String
            Get
                Return ResourceManager.GetString("Skill_Des_171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_172() As String
            Get
                Return ResourceManager.GetString("Skill_Des_172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_173() As String
            Get
                Return ResourceManager.GetString("Skill_Des_173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_174() As String
            Get
                Return ResourceManager.GetString("Skill_Des_174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_175() As String
            Get
                Return ResourceManager.GetString("Skill_Des_175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_176() As String
            Get
                Return ResourceManager.GetString("Skill_Des_176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_177() As String
            Get
                Return ResourceManager.GetString("Skill_Des_177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_178() As String
            Get
                Return ResourceManager.GetString("Skill_Des_178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_179() As String
            Get
                Return ResourceManager.GetString("Skill_Des_179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_18() As String
            Get
                Return ResourceManager.GetString("Skill_Des_18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_180() As String
            Get
                Return ResourceManager.GetString("Skill_Des_180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_181() As String
            Get
                Return ResourceManager.GetString("Skill_Des_181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_182() As String
            Get
                Return ResourceManager.GetString("Skill_Des_182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_183() As String
            Get
                Return ResourceManager.GetString("Skill_Des_183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_184() As String
            Get
                Return ResourceManager.GetString("Skill_Des_184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_185() As String
            Get
                Return ResourceManager.GetString("Skill_Des_185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_186() As String
            Get
                Return ResourceManager.GetString("Skill_Des_186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_187() As String
            Get
                Return ResourceManager.GetString("Skill_Des_187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_188() As String
            Get
                Return ResourceManager.GetString("Skill_Des_188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_189() As String
            Get
                Return ResourceManager.GetString("Skill_Des_189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_19() As String
            Get
                Return ResourceManager.GetString("Skill_Des_19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_190() As String
            Get
                Return ResourceManager.GetString("Skill_Des_190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_191() As String
            Get
                Return ResourceManager.GetString("Skill_Des_191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_192() As String
            Get
                Return ResourceManager.GetString("Skill_Des_192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_193() As String
            Get
                Return ResourceManager.GetString("Skill_Des_193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_194() As String
            Get
                Return ResourceManager.GetString("Skill_Des_194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_195() As String
            Get
                Return ResourceManager.GetString("Skill_Des_195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_196() As String
            Get
                Return ResourceManager.GetString("Skill_Des_196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_197() As String
            Get
                Return ResourceManager.GetString("Skill_Des_197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_198() As String
            Get
                Return ResourceManager.GetString("Skill_Des_198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_199() As String
            Get
                Return ResourceManager.GetString("Skill_Des_199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_2() As String
            Get
                Return ResourceManager.GetString("Skill_Des_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_20() As String
            Get
                Return ResourceManager.GetString("Skill_Des_20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_200() As String
            Get
                Return ResourceManager.GetString("Skill_Des_200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_201() As String
            Get
                Return ResourceManager.GetString("Skill_Des_201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_202() As String
            Get
                Return ResourceManager.GetString("Skill_Des_202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_203() As String
            Get
                Return ResourceManager.GetString("Skill_Des_203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_204() As String
            Get
                Return ResourceManager.GetString("Skill_Des_204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_205() As String
            Get
                Return ResourceManager.GetString("Skill_Des_205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_206() As String
            Get
                Return ResourceManager.GetString("Skill_Des_206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_207() As String
            Get
                Return ResourceManager.GetString("Skill_Des_207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_208() As String
            Get
                Return ResourceManager.GetString("Skill_Des_208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_209() As String
            Get
                Return ResourceManager.GetString("Skill_Des_209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_21() As String
            Get
                Return ResourceManager.GetString("Skill_Des_21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_210() As String
            Get
                Return ResourceManager.GetString("Skill_Des_210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_211() As String
            Get
                Return ResourceManager.GetString("Skill_Des_211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_212() As String
            Get
                Return ResourceManager.GetString("Skill_Des_212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_213() As String
            Get
                Return ResourceManager.GetString("Skill_Des_213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_214() As String
            Get
                Return ResourceManager.GetString("Skill_Des_214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_215() As String
            Get
                Return ResourceManager.GetString("Skill_Des_215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_216() As String
            Get
                Return ResourceManager.GetString("Skill_Des_216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_217() As String
            Get
                Return ResourceManager.GetString("Skill_Des_217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_218() As String
            Get
                Return ResourceManager.GetString("Skill_Des_218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_219() As String
            Get
                Return ResourceManager.GetString("Skill_Des_219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_22() As String
            Get
                Return ResourceManager.GetString("Skill_Des_22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_220() As String
            Get
                Return ResourceManager.GetString("Skill_Des_220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_221() As String
            Get
                Return ResourceManager.GetString("Skill_Des_221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_222() As String
            Get
                Return ResourceManager.GetString("Skill_Des_222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_223() As String
            Get
                Return ResourceManager.GetString("Skill_Des_223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_224() As String
            Get
                Return ResourceManager.GetString("Skill_Des_224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_225() As String
            Get
                Return ResourceManager.GetString("Skill_Des_225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_226() As String
            Get
                Return ResourceManager.GetString("Skill_Des_226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_227() As String
            Get
                Return ResourceManager.GetString("Skill_Des_227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_228() As String
            Get
                Return ResourceManager.GetString("Skill_Des_228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_229() As String
            Get
                Return ResourceManager.GetString("Skill_Des_229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_23() As String
            Get
                Return ResourceManager.GetString("Skill_Des_23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_230() As String
            Get
                Return ResourceManager.GetString("Skill_Des_230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_231() As String
            Get
                Return ResourceManager.GetString("Skill_Des_231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_232() As String
            Get
                Return ResourceManager.GetString("Skill_Des_232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_233() As String
            Get
                Return ResourceManager.GetString("Skill_Des_233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_234() As String
            Get
                Return ResourceManager.GetString("Skill_Des_234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_235() As String
            Get
                Return ResourceManager.GetString("Skill_Des_235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_236() As String
            Get
                Return ResourceManager.GetString("Skill_Des_236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_237() As String
            Get
                Return ResourceManager.GetString("Skill_Des_237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_238() As String
            Get
                Return ResourceManager.GetString("Skill_Des_238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_239() As String
            Get
                Return ResourceManager.GetString("Skill_Des_239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_24() As String
            Get
                Return ResourceManager.GetString("Skill_Des_24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_240() As String
            Get
                Return ResourceManager.GetString("Skill_Des_240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_241() As String
            Get
                Return ResourceManager.GetString("Skill_Des_241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_242() As String
            Get
                Return ResourceManager.GetString("Skill_Des_242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_243() As String
            Get
                Return ResourceManager.GetString("Skill_Des_243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_244() As String
            Get
                Return ResourceManager.GetString("Skill_Des_244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_245() As String
            Get
                Return ResourceManager.GetString("Skill_Des_245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_246() As String
            Get
                Return ResourceManager.GetString("Skill_Des_246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_247() As String
            Get
                Return ResourceManager.GetString("Skill_Des_247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_248() As String
            Get
                Return ResourceManager.GetString("Skill_Des_248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_249() As String
            Get
                Return ResourceManager.GetString("Skill_Des_249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_25() As String
            Get
                Return ResourceManager.GetString("Skill_Des_25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_250() As String
            Get
                Return ResourceManager.GetString("Skill_Des_250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_251() As String
            Get
                Return ResourceManager.GetString("Skill_Des_251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_252() As String
            Get
                Return ResourceManager.GetString("Skill_Des_252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_253() As String
            Get
                Return ResourceManager.GetString("Skill_Des_253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_254() As String
            Get
                Return ResourceManager.GetString("Skill_Des_254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_255() As String
            Get
                Return ResourceManager.GetString("Skill_Des_255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_256() As String
            Get
                Return ResourceManager.GetString("Skill_Des_256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_257() As String
            Get
                Return ResourceManager.GetString("Skill_Des_257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_258() As String
            Get
                Return ResourceManager.GetString("Skill_Des_258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_259() As String
            Get
                Return ResourceManager.GetString("Skill_Des_259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_26() As String
            Get
                Return ResourceManager.GetString("Skill_Des_26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_260() As String
            Get
                Return ResourceManager.GetString("Skill_Des_260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_261() As String
            Get
                Return ResourceManager.GetString("Skill_Des_261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_262() As String
            Get
                Return ResourceManager.GetString("Skill_Des_262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_263() As String
            Get
                Return ResourceManager.GetString("Skill_Des_263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_264() As String
            Get
                Return ResourceManager.GetString("Skill_Des_264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_265() As String
            Get
                Return ResourceManager.GetString("Skill_Des_265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_266() As String
            Get
                Return ResourceManager.GetString("Skill_Des_266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_267() As String
            Get
                Return ResourceManager.GetString("Skill_Des_267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_268() As String
            Get
                Return ResourceManager.GetString("Skill_Des_268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_269() As String
            Get
                Return ResourceManager.GetString("Skill_Des_269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_27() As String
            Get
                Return ResourceManager.GetString("Skill_Des_27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_270() As String
            Get
                Return ResourceManager.GetString("Skill_Des_270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_271() As String
            Get
                Return ResourceManager.GetString("Skill_Des_271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_272() As String
            Get
                Return ResourceManager.GetString("Skill_Des_272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_273() As String
            Get
                Return ResourceManager.GetString("Skill_Des_273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_274() As String
            Get
                Return ResourceManager.GetString("Skill_Des_274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_275() As String
            Get
                Return ResourceManager.GetString("Skill_Des_275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_Des_276() As String
            Get
                Return ResourceManager.GetString("Skill_Des_276", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
