Option Strict Off
Option Explicit On

Partial Friend Class Editor

    Friend Shared ReadOnly Property PM_EName_472() As String
        Get
            Return ResourceManager.GetString("PM_EName_472", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_473() As String
        Get
            Return ResourceManager.GetString("PM_EName_473", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_474() As String
        Get
            Return ResourceManager.GetString("PM_EName_474", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_475() As String
        Get
            Return ResourceManager.GetString("PM_EName_475", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_476() As String
        Get
            Return ResourceManager.GetString("PM_EName_476", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_477() As String
        Get
            Return ResourceManager.GetString("PM_EName_477", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_478() As String
        Get
            Return ResourceManager.GetString("PM_EName_478", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_479() As String
        Get
            Return ResourceManager.GetString("PM_EName_479", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_48() As String
        Get
            Return ResourceManager.GetString("PM_EName_48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_480() As String
        Get
            Return ResourceManager.GetString("PM_EName_480", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_481() As String
        Get
            Return ResourceManager.GetString("PM_EName_481", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_482() As String
        Get
            Return ResourceManager.GetString("PM_EName_482", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_483() As String
        Get
            Return ResourceManager.GetString("PM_EName_483", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_484() As String
        Get
            Return ResourceManager.GetString("PM_EName_484", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_485() As String
        Get
            Return ResourceManager.GetString("PM_EName_485", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_486() As String
        Get
            Return ResourceManager.GetString("PM_EName_486", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_487() As String
        Get
            Return ResourceManager.GetString("PM_EName_487", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_488() As String
        Get
            Return ResourceManager.GetString("PM_EName_488", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_489() As String
        Get
            Return ResourceManager.GetString("PM_EName_489", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_49() As String
        Get
            Return ResourceManager.GetString("PM_EName_49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_490() As String
        Get
            Return ResourceManager.GetString("PM_EName_490", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_491() As String
        Get
            Return ResourceManager.GetString("PM_EName_491", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_492() As String
        Get
            Return ResourceManager.GetString("PM_EName_492", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_493() As String
        Get
            Return ResourceManager.GetString("PM_EName_493", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_5() As String
        Get
            Return ResourceManager.GetString("PM_EName_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_50() As String
        Get
            Return ResourceManager.GetString("PM_EName_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_51() As String
        Get
            Return ResourceManager.GetString("PM_EName_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_52() As String
        Get
            Return ResourceManager.GetString("PM_EName_52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_53() As String
        Get
            Return ResourceManager.GetString("PM_EName_53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_54() As String
        Get
            Return ResourceManager.GetString("PM_EName_54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_55() As String
        Get
            Return ResourceManager.GetString("PM_EName_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_56() As String
        Get
            Return ResourceManager.GetString("PM_EName_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_57() As String
        Get
            Return ResourceManager.GetString("PM_EName_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_58() As String
        Get
            Return ResourceManager.GetString("PM_EName_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_59() As String
        Get
            Return ResourceManager.GetString("PM_EName_59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_6() As String
        Get
            Return ResourceManager.GetString("PM_EName_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_60() As String
        Get
            Return ResourceManager.GetString("PM_EName_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_61() As String
        Get
            Return ResourceManager.GetString("PM_EName_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_62() As String
        Get
            Return ResourceManager.GetString("PM_EName_62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_63() As String
        Get
            Return ResourceManager.GetString("PM_EName_63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_64() As String
        Get
            Return ResourceManager.GetString("PM_EName_64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_65() As String
        Get
            Return ResourceManager.GetString("PM_EName_65", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_66() As String
        Get
            Return ResourceManager.GetString("PM_EName_66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_67() As String
        Get
            Return ResourceManager.GetString("PM_EName_67", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_68() As String
        Get
            Return ResourceManager.GetString("PM_EName_68", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_69() As String
        Get
            Return ResourceManager.GetString("PM_EName_69", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_7() As String
        Get
            Return ResourceManager.GetString("PM_EName_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_70() As String
        Get
            Return ResourceManager.GetString("PM_EName_70", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_71() As String
        Get
            Return ResourceManager.GetString("PM_EName_71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_72() As String
        Get
            Return ResourceManager.GetString("PM_EName_72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_73() As String
        Get
            Return ResourceManager.GetString("PM_EName_73", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_74() As String
        Get
            Return ResourceManager.GetString("PM_EName_74", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_75() As String
        Get
            Return ResourceManager.GetString("PM_EName_75", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_76() As String
        Get
            Return ResourceManager.GetString("PM_EName_76", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_77() As String
        Get
            Return ResourceManager.GetString("PM_EName_77", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_78() As String
        Get
            Return ResourceManager.GetString("PM_EName_78", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_79() As String
        Get
            Return ResourceManager.GetString("PM_EName_79", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_8() As String
        Get
            Return ResourceManager.GetString("PM_EName_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_80() As String
        Get
            Return ResourceManager.GetString("PM_EName_80", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_81() As String
        Get
            Return ResourceManager.GetString("PM_EName_81", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_82() As String
        Get
            Return ResourceManager.GetString("PM_EName_82", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_83() As String
        Get
            Return ResourceManager.GetString("PM_EName_83", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_84() As String
        Get
            Return ResourceManager.GetString("PM_EName_84", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_85() As String
        Get
            Return ResourceManager.GetString("PM_EName_85", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_86() As String
        Get
            Return ResourceManager.GetString("PM_EName_86", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_87() As String
        Get
            Return ResourceManager.GetString("PM_EName_87", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_88() As String
        Get
            Return ResourceManager.GetString("PM_EName_88", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_89() As String
        Get
            Return ResourceManager.GetString("PM_EName_89", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_9() As String
        Get
            Return ResourceManager.GetString("PM_EName_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_90() As String
        Get
            Return ResourceManager.GetString("PM_EName_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_91() As String
        Get
            Return ResourceManager.GetString("PM_EName_91", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_92() As String
        Get
            Return ResourceManager.GetString("PM_EName_92", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_93() As String
        Get
            Return ResourceManager.GetString("PM_EName_93", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_94() As String
        Get
            Return ResourceManager.GetString("PM_EName_94", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_95() As String
        Get
            Return ResourceManager.GetString("PM_EName_95", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_96() As String
        Get
            Return ResourceManager.GetString("PM_EName_96", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_97() As String
        Get
            Return ResourceManager.GetString("PM_EName_97", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_98() As String
        Get
            Return ResourceManager.GetString("PM_EName_98", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_EName_99() As String
        Get
            Return ResourceManager.GetString("PM_EName_99", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_1() As String
        Get
            Return ResourceManager.GetString("PM_JName_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_10() As String
        Get
            Return ResourceManager.GetString("PM_JName_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_100() As String
        Get
            Return ResourceManager.GetString("PM_JName_100", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_101() As String
        Get
            Return ResourceManager.GetString("PM_JName_101", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_102() As String
        Get
            Return ResourceManager.GetString("PM_JName_102", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_103() As String
        Get
            Return ResourceManager.GetString("PM_JName_103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_104() As String
        Get
            Return ResourceManager.GetString("PM_JName_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_105() As String
        Get
            Return ResourceManager.GetString("PM_JName_105", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_106() As String
        Get
            Return ResourceManager.GetString("PM_JName_106", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_107() As String
        Get
            Return ResourceManager.GetString("PM_JName_107", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_108() As String
        Get
            Return ResourceManager.GetString("PM_JName_108", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_109() As String
        Get
            Return ResourceManager.GetString("PM_JName_109", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_11() As String
        Get
            Return ResourceManager.GetString("PM_JName_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_110() As String
        Get
            Return ResourceManager.GetString("PM_JName_110", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_111() As String
        Get
            Return ResourceManager.GetString("PM_JName_111", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_112() As String
        Get
            Return ResourceManager.GetString("PM_JName_112", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_113() As String
        Get
            Return ResourceManager.GetString("PM_JName_113", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_114() As String
        Get
            Return ResourceManager.GetString("PM_JName_114", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_115() As String
        Get
            Return ResourceManager.GetString("PM_JName_115", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_116() As String
        Get
            Return ResourceManager.GetString("PM_JName_116", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_117() As String
        Get
            Return ResourceManager.GetString("PM_JName_117", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_118() As String
        Get
            Return ResourceManager.GetString("PM_JName_118", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_119() As String
        Get
            Return ResourceManager.GetString("PM_JName_119", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_12() As String
        Get
            Return ResourceManager.GetString("PM_JName_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_120() As String
        Get
            Return ResourceManager.GetString("PM_JName_120", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_121() As String
        Get
            Return ResourceManager.GetString("PM_JName_121", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_122() As String
        Get
            Return ResourceManager.GetString("PM_JName_122", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_123() As String
        Get
            Return ResourceManager.GetString("PM_JName_123", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_124() As String
        Get
            Return ResourceManager.GetString("PM_JName_124", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_125() As String
        Get
            Return ResourceManager.GetString("PM_JName_125", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_126() As String
        Get
            Return ResourceManager.GetString("PM_JName_126", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_127() As String
        Get
            Return ResourceManager.GetString("PM_JName_127", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_128() As String
        Get
            Return ResourceManager.GetString("PM_JName_128", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_129() As String
        Get
            Return ResourceManager.GetString("PM_JName_129", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_13() As String
        Get
            Return ResourceManager.GetString("PM_JName_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_130() As String
        Get
            Return ResourceManager.GetString("PM_JName_130", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_131() As String
        Get
            Return ResourceManager.GetString("PM_JName_131", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_132() As String
        Get
            Return ResourceManager.GetString("PM_JName_132", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_133() As String
        Get
            Return ResourceManager.GetString("PM_JName_133", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_134() As String
        Get
            Return ResourceManager.GetString("PM_JName_134", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_135() As String
        Get
            Return ResourceManager.GetString("PM_JName_135", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_136() As String
        Get
            Return ResourceManager.GetString("PM_JName_136", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_137() As String
        Get
            Return ResourceManager.GetString("PM_JName_137", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_138() As String
        Get
            Return ResourceManager.GetString("PM_JName_138", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_139() As String
        Get
            Return ResourceManager.GetString("PM_JName_139", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_14() As String
        Get
            Return ResourceManager.GetString("PM_JName_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_140() As String
        Get
            Return ResourceManager.GetString("PM_JName_140", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_141() As String
        Get
            Return ResourceManager.GetString("PM_JName_141", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_142() As String
        Get
            Return ResourceManager.GetString("PM_JName_142", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_143() As String
        Get
            Return ResourceManager.GetString("PM_JName_143", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_144() As String
        Get
            Return ResourceManager.GetString("PM_JName_144", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_145() As String
        Get
            Return ResourceManager.GetString("PM_JName_145", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_146() As String
        Get
            Return ResourceManager.GetString("PM_JName_146", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_147() As String
        Get
            Return ResourceManager.GetString("PM_JName_147", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_148() As String
        Get
            Return ResourceManager.GetString("PM_JName_148", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_149() As String
        Get
            Return ResourceManager.GetString("PM_JName_149", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_15() As String
        Get
            Return ResourceManager.GetString("PM_JName_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_150() As String
        Get
            Return ResourceManager.GetString("PM_JName_150", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_151() As String
        Get
            Return ResourceManager.GetString("PM_JName_151", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_152() As String
        Get
            Return ResourceManager.GetString("PM_JName_152", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_153() As String
        Get
            Return ResourceManager.GetString("PM_JName_153", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_154() As String
        Get
            Return ResourceManager.GetString("PM_JName_154", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_155() As String
        Get
            Return ResourceManager.GetString("PM_JName_155", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_156() As String
        Get
            Return ResourceManager.GetString("PM_JName_156", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_157() As String
        Get
            Return ResourceManager.GetString("PM_JName_157", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_158() As String
        Get
            Return ResourceManager.GetString("PM_JName_158", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_159() As String
        Get
            Return ResourceManager.GetString("PM_JName_159", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_16() As String
        Get
            Return ResourceManager.GetString("PM_JName_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_160() As String
        Get
            Return ResourceManager.GetString("PM_JName_160", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_161() As String
        Get
            Return ResourceManager.GetString("PM_JName_161", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_162() As String
        Get
            Return ResourceManager.GetString("PM_JName_162", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_163() As String
        Get
            Return ResourceManager.GetString("PM_JName_163", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_164() As String
        Get
            Return ResourceManager.GetString("PM_JName_164", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_165() As String
        Get
            Return ResourceManager.GetString("PM_JName_165", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_166() As String
        Get
            Return ResourceManager.GetString("PM_JName_166", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_167() As String
        Get
            Return ResourceManager.GetString("PM_JName_167", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_168() As String
        Get
            Return ResourceManager.GetString("PM_JName_168", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_169() As String
        Get
            Return ResourceManager.GetString("PM_JName_169", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_17() As String
        Get
            Return ResourceManager.GetString("PM_JName_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_170() As String
        Get
            Return ResourceManager.GetString("PM_JName_170", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_171() As String
        Get
            Return ResourceManager.GetString("PM_JName_171", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_172() As String
        Get
            Return ResourceManager.GetString("PM_JName_172", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_173() As String
        Get
            Return ResourceManager.GetString("PM_JName_173", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_174() As String
        Get
            Return ResourceManager.GetString("PM_JName_174", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_175() As String
        Get
            Return ResourceManager.GetString("PM_JName_175", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_176() As String
        Get
            Return ResourceManager.GetString("PM_JName_176", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_177() As String
        Get
            Return ResourceManager.GetString("PM_JName_177", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_178() As String
        Get
            Return ResourceManager.GetString("PM_JName_178", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_179() As String
        Get
            Return ResourceManager.GetString("PM_JName_179", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_18() As String
        Get
            Return ResourceManager.GetString("PM_JName_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_180() As String
        Get
            Return ResourceManager.GetString("PM_JName_180", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_181() As String
        Get
            Return ResourceManager.GetString("PM_JName_181", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_182() As String
        Get
            Return ResourceManager.GetString("PM_JName_182", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_183() As String
        Get
            Return ResourceManager.GetString("PM_JName_183", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_184() As String
        Get
            Return ResourceManager.GetString("PM_JName_184", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_185() As String
        Get
            Return ResourceManager.GetString("PM_JName_185", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_186() As String
        Get
            Return ResourceManager.GetString("PM_JName_186", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_187() As String
        Get
            Return ResourceManager.GetString("PM_JName_187", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_188() As String
        Get
            Return ResourceManager.GetString("PM_JName_188", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_189() As String
        Get
            Return ResourceManager.GetString("PM_JName_189", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_19() As String
        Get
            Return ResourceManager.GetString("PM_JName_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_190() As String
        Get
            Return ResourceManager.GetString("PM_JName_190", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_191() As String
        Get
            Return ResourceManager.GetString("PM_JName_191", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_192() As String
        Get
            Return ResourceManager.GetString("PM_JName_192", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_193() As String
        Get
            Return ResourceManager.GetString("PM_JName_193", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_194() As String
        Get
            Return ResourceManager.GetString("PM_JName_194", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_195() As String
        Get
            Return ResourceManager.GetString("PM_JName_195", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_196() As String
        Get
            Return ResourceManager.GetString("PM_JName_196", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_197() As String
        Get
            Return ResourceManager.GetString("PM_JName_197", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_198() As String
        Get
            Return ResourceManager.GetString("PM_JName_198", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_199() As String
        Get
            Return ResourceManager.GetString("PM_JName_199", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_2() As String
        Get
            Return ResourceManager.GetString("PM_JName_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_20() As String
        Get
            Return ResourceManager.GetString("PM_JName_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_200() As String
        Get
            Return ResourceManager.GetString("PM_JName_200", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_201() As String
        Get
            Return ResourceManager.GetString("PM_JName_201", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_202() As String
        Get
            Return ResourceManager.GetString("PM_JName_202", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_203() As String
        Get
            Return ResourceManager.GetString("PM_JName_203", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_204() As String
        Get
            Return ResourceManager.GetString("PM_JName_204", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_205() As String
        Get
            Return ResourceManager.GetString("PM_JName_205", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_206() As String
        Get
            Return ResourceManager.GetString("PM_JName_206", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_207() As String
        Get
            Return ResourceManager.GetString("PM_JName_207", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_208() As String
        Get
            Return ResourceManager.GetString("PM_JName_208", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_209() As String
        Get
            Return ResourceManager.GetString("PM_JName_209", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_21() As String
        Get
            Return ResourceManager.GetString("PM_JName_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_210() As String
        Get
            Return ResourceManager.GetString("PM_JName_210", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_211() As String
        Get
            Return ResourceManager.GetString("PM_JName_211", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_212() As String
        Get
            Return ResourceManager.GetString("PM_JName_212", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_213() As String
        Get
            Return ResourceManager.GetString("PM_JName_213", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_214() As String
        Get
            Return ResourceManager.GetString("PM_JName_214", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_215() As String
        Get
            Return ResourceManager.GetString("PM_JName_215", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_216() As String
        Get
            Return ResourceManager.GetString("PM_JName_216", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_217() As String
        Get
            Return ResourceManager.GetString("PM_JName_217", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_218() As String
        Get
            Return ResourceManager.GetString("PM_JName_218", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_219() As String
        Get
            Return ResourceManager.GetString("PM_JName_219", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_22() As String
        Get
            Return ResourceManager.GetString("PM_JName_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_220() As String
        Get
            Return ResourceManager.GetString("PM_JName_220", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_221() As String
        Get
            Return ResourceManager.GetString("PM_JName_221", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_222() As String
        Get
            Return ResourceManager.GetString("PM_JName_222", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_223() As String
        Get
            Return ResourceManager.GetString("PM_JName_223", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_224() As String
        Get
            Return ResourceManager.GetString("PM_JName_224", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_225() As String
        Get
            Return ResourceManager.GetString("PM_JName_225", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_226() As String
        Get
            Return ResourceManager.GetString("PM_JName_226", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_227() As String
        Get
            Return ResourceManager.GetString("PM_JName_227", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_228() As String
        Get
            Return ResourceManager.GetString("PM_JName_228", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_229() As String
        Get
            Return ResourceManager.GetString("PM_JName_229", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_23() As String
        Get
            Return ResourceManager.GetString("PM_JName_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_230() As String
        Get
            Return ResourceManager.GetString("PM_JName_230", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_231() As String
        Get
            Return ResourceManager.GetString("PM_JName_231", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_232() As String
        Get
            Return ResourceManager.GetString("PM_JName_232", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_233() As String
        Get
            Return ResourceManager.GetString("PM_JName_233", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_234() As String
        Get
            Return ResourceManager.GetString("PM_JName_234", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_235() As String
        Get
            Return ResourceManager.GetString("PM_JName_235", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_236() As String
        Get
            Return ResourceManager.GetString("PM_JName_236", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_237() As String
        Get
            Return ResourceManager.GetString("PM_JName_237", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_238() As String
        Get
            Return ResourceManager.GetString("PM_JName_238", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_239() As String
        Get
            Return ResourceManager.GetString("PM_JName_239", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_24() As String
        Get
            Return ResourceManager.GetString("PM_JName_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_240() As String
        Get
            Return ResourceManager.GetString("PM_JName_240", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_241() As String
        Get
            Return ResourceManager.GetString("PM_JName_241", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_242() As String
        Get
            Return ResourceManager.GetString("PM_JName_242", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_243() As String
        Get
            Return ResourceManager.GetString("PM_JName_243", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_244() As String
        Get
            Return ResourceManager.GetString("PM_JName_244", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_245() As String
        Get
            Return ResourceManager.GetString("PM_JName_245", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_246() As String
        Get
            Return ResourceManager.GetString("PM_JName_246", resourceCulture)
        End Get
    End Property
End Class
