Partial Friend Class Editor

    Friend Shared ReadOnly Property Items_CName_55() As String
        Get
            Return ResourceManager.GetString("Items_CName_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_56() As String
        Get
            Return ResourceManager.GetString("Items_CName_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_57() As String
        Get
            Return ResourceManager.GetString("Items_CName_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_58() As String
        Get
            Return ResourceManager.GetString("Items_CName_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_59() As String
        Get
            Return ResourceManager.GetString("Items_CName_59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_6() As String
        Get
            Return ResourceManager.GetString("Items_CName_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_60() As String
        Get
            Return ResourceManager.GetString("Items_CName_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_61() As String
        Get
            Return ResourceManager.GetString("Items_CName_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_62() As String
        Get
            Return ResourceManager.GetString("Items_CName_62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_63() As String
        Get
            Return ResourceManager.GetString("Items_CName_63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_64() As String
        Get
            Return ResourceManager.GetString("Items_CName_64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_65() As String
        Get
            Return ResourceManager.GetString("Items_CName_65", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_66() As String
        Get
            Return ResourceManager.GetString("Items_CName_66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_67() As String
        Get
            Return ResourceManager.GetString("Items_CName_67", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_68() As String
        Get
            Return ResourceManager.GetString("Items_CName_68", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_69() As String
        Get
            Return ResourceManager.GetString("Items_CName_69", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_7() As String
        Get
            Return ResourceManager.GetString("Items_CName_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_70() As String
        Get
            Return ResourceManager.GetString("Items_CName_70", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_71() As String
        Get
            Return ResourceManager.GetString("Items_CName_71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_72() As String
        Get
            Return ResourceManager.GetString("Items_CName_72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_73() As String
        Get
            Return ResourceManager.GetString("Items_CName_73", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_74() As String
        Get
            Return ResourceManager.GetString("Items_CName_74", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_75() As String
        Get
            Return ResourceManager.GetString("Items_CName_75", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_76() As String
        Get
            Return ResourceManager.GetString("Items_CName_76", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_77() As String
        Get
            Return ResourceManager.GetString("Items_CName_77", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_78() As String
        Get
            Return ResourceManager.GetString("Items_CName_78", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_79() As String
        Get
            Return ResourceManager.GetString("Items_CName_79", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_8() As String
        Get
            Return ResourceManager.GetString("Items_CName_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_80() As String
        Get
            Return ResourceManager.GetString("Items_CName_80", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_81() As String
        Get
            Return ResourceManager.GetString("Items_CName_81", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_82() As String
        Get
            Return ResourceManager.GetString("Items_CName_82", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_83() As String
        Get
            Return ResourceManager.GetString("Items_CName_83", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_84() As String
        Get
            Return ResourceManager.GetString("Items_CName_84", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_85() As String
        Get
            Return ResourceManager.GetString("Items_CName_85", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_86() As String
        Get
            Return ResourceManager.GetString("Items_CName_86", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_87() As String
        Get
            Return ResourceManager.GetString("Items_CName_87", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_88() As String
        Get
            Return ResourceManager.GetString("Items_CName_88", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_89() As String
        Get
            Return ResourceManager.GetString("Items_CName_89", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_9() As String
        Get
            Return ResourceManager.GetString("Items_CName_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_90() As String
        Get
            Return ResourceManager.GetString("Items_CName_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_91() As String
        Get
            Return ResourceManager.GetString("Items_CName_91", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_92() As String
        Get
            Return ResourceManager.GetString("Items_CName_92", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_93() As String
        Get
            Return ResourceManager.GetString("Items_CName_93", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_94() As String
        Get
            Return ResourceManager.GetString("Items_CName_94", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_95() As String
        Get
            Return ResourceManager.GetString("Items_CName_95", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_96() As String
        Get
            Return ResourceManager.GetString("Items_CName_96", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_97() As String
        Get
            Return ResourceManager.GetString("Items_CName_97", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_98() As String
        Get
            Return ResourceManager.GetString("Items_CName_98", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_99() As String
        Get
            Return ResourceManager.GetString("Items_CName_99", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_1() As String
        Get
            Return ResourceManager.GetString("Items_EName_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_10() As String
        Get
            Return ResourceManager.GetString("Items_EName_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_100() As String
        Get
            Return ResourceManager.GetString("Items_EName_100", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_101() As String
        Get
            Return ResourceManager.GetString("Items_EName_101", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_102() As String
        Get
            Return ResourceManager.GetString("Items_EName_102", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_103() As String
        Get
            Return ResourceManager.GetString("Items_EName_103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_104() As String
        Get
            Return ResourceManager.GetString("Items_EName_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_105() As String
        Get
            Return ResourceManager.GetString("Items_EName_105", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_106() As String
        Get
            Return ResourceManager.GetString("Items_EName_106", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_107() As String
        Get
            Return ResourceManager.GetString("Items_EName_107", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_108() As String
        Get
            Return ResourceManager.GetString("Items_EName_108", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_109() As String
        Get
            Return ResourceManager.GetString("Items_EName_109", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_11() As String
        Get
            Return ResourceManager.GetString("Items_EName_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_110() As String
        Get
            Return ResourceManager.GetString("Items_EName_110", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_111() As String
        Get
            Return ResourceManager.GetString("Items_EName_111", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_112() As String
        Get
            Return ResourceManager.GetString("Items_EName_112", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_113() As String
        Get
            Return ResourceManager.GetString("Items_EName_113", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_114() As String
        Get
            Return ResourceManager.GetString("Items_EName_114", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_115() As String
        Get
            Return ResourceManager.GetString("Items_EName_115", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_116() As String
        Get
            Return ResourceManager.GetString("Items_EName_116", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_117() As String
        Get
            Return ResourceManager.GetString("Items_EName_117", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_118() As String
        Get
            Return ResourceManager.GetString("Items_EName_118", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_119() As String
        Get
            Return ResourceManager.GetString("Items_EName_119", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_12() As String
        Get
            Return ResourceManager.GetString("Items_EName_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_120() As String
        Get
            Return ResourceManager.GetString("Items_EName_120", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_121() As String
        Get
            Return ResourceManager.GetString("Items_EName_121", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_122() As String
        Get
            Return ResourceManager.GetString("Items_EName_122", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_123() As String
        Get
            Return ResourceManager.GetString("Items_EName_123", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_124() As String
        Get
            Return ResourceManager.GetString("Items_EName_124", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_125() As String
        Get
            Return ResourceManager.GetString("Items_EName_125", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_126() As String
        Get
            Return ResourceManager.GetString("Items_EName_126", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_127() As String
        Get
            Return ResourceManager.GetString("Items_EName_127", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_128() As String
        Get
            Return ResourceManager.GetString("Items_EName_128", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_129() As String
        Get
            Return ResourceManager.GetString("Items_EName_129", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_13() As String
        Get
            Return ResourceManager.GetString("Items_EName_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_130() As String
        Get
            Return ResourceManager.GetString("Items_EName_130", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_131() As String
        Get
            Return ResourceManager.GetString("Items_EName_131", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_132() As String
        Get
            Return ResourceManager.GetString("Items_EName_132", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_133() As String
        Get
            Return ResourceManager.GetString("Items_EName_133", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_134() As String
        Get
            Return ResourceManager.GetString("Items_EName_134", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_135() As String
        Get
            Return ResourceManager.GetString("Items_EName_135", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_136() As String
        Get
            Return ResourceManager.GetString("Items_EName_136", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_137() As String
        Get
            Return ResourceManager.GetString("Items_EName_137", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_138() As String
        Get
            Return ResourceManager.GetString("Items_EName_138", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_139() As String
        Get
            Return ResourceManager.GetString("Items_EName_139", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_14() As String
        Get
            Return ResourceManager.GetString("Items_EName_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_140() As String
        Get
            Return ResourceManager.GetString("Items_EName_140", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_141() As String
        Get
            Return ResourceManager.GetString("Items_EName_141", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_142() As String
        Get
            Return ResourceManager.GetString("Items_EName_142", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_143() As String
        Get
            Return ResourceManager.GetString("Items_EName_143", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_144() As String
        Get
            Return ResourceManager.GetString("Items_EName_144", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_145() As String
        Get
            Return ResourceManager.GetString("Items_EName_145", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_146() As String
        Get
            Return ResourceManager.GetString("Items_EName_146", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_147() As String
        Get
            Return ResourceManager.GetString("Items_EName_147", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_148() As String
        Get
            Return ResourceManager.GetString("Items_EName_148", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_149() As String
        Get
            Return ResourceManager.GetString("Items_EName_149", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_15() As String
        Get
            Return ResourceManager.GetString("Items_EName_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_150() As String
        Get
            Return ResourceManager.GetString("Items_EName_150", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_151() As String
        Get
            Return ResourceManager.GetString("Items_EName_151", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_152() As String
        Get
            Return ResourceManager.GetString("Items_EName_152", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_153() As String
        Get
            Return ResourceManager.GetString("Items_EName_153", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_154() As String
        Get
            Return ResourceManager.GetString("Items_EName_154", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_155() As String
        Get
            Return ResourceManager.GetString("Items_EName_155", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_156() As String
        Get
            Return ResourceManager.GetString("Items_EName_156", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_157() As String
        Get
            Return ResourceManager.GetString("Items_EName_157", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_158() As String
        Get
            Return ResourceManager.GetString("Items_EName_158", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_159() As String
        Get
            Return ResourceManager.GetString("Items_EName_159", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_16() As String
        Get
            Return ResourceManager.GetString("Items_EName_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_160() As String
        Get
            Return ResourceManager.GetString("Items_EName_160", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_161() As String
        Get
            Return ResourceManager.GetString("Items_EName_161", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_162() As String
        Get
            Return ResourceManager.GetString("Items_EName_162", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_163() As String
        Get
            Return ResourceManager.GetString("Items_EName_163", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_164() As String
        Get
            Return ResourceManager.GetString("Items_EName_164", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_165() As String
        Get
            Return ResourceManager.GetString("Items_EName_165", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_166() As String
        Get
            Return ResourceManager.GetString("Items_EName_166", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_167() As String
        Get
            Return ResourceManager.GetString("Items_EName_167", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_168() As String
        Get
            Return ResourceManager.GetString("Items_EName_168", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_169() As String
        Get
            Return ResourceManager.GetString("Items_EName_169", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_17() As String
        Get
            Return ResourceManager.GetString("Items_EName_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_170() As String
        Get
            Return ResourceManager.GetString("Items_EName_170", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_171() As String
        Get
            Return ResourceManager.GetString("Items_EName_171", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_172() As String
        Get
            Return ResourceManager.GetString("Items_EName_172", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_173() As String
        Get
            Return ResourceManager.GetString("Items_EName_173", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_174() As String
        Get
            Return ResourceManager.GetString("Items_EName_174", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_175() As String
        Get
            Return ResourceManager.GetString("Items_EName_175", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_176() As String
        Get
            Return ResourceManager.GetString("Items_EName_176", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_177() As String
        Get
            Return ResourceManager.GetString("Items_EName_177", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_178() As String
        Get
            Return ResourceManager.GetString("Items_EName_178", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_179() As String
        Get
            Return ResourceManager.GetString("Items_EName_179", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_18() As String
        Get
            Return ResourceManager.GetString("Items_EName_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_180() As String
        Get
            Return ResourceManager.GetString("Items_EName_180", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_181() As String
        Get
            Return ResourceManager.GetString("Items_EName_181", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_182() As String
        Get
            Return ResourceManager.GetString("Items_EName_182", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_183() As String
        Get
            Return ResourceManager.GetString("Items_EName_183", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_184() As String
        Get
            Return ResourceManager.GetString("Items_EName_184", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_185() As String
        Get
            Return ResourceManager.GetString("Items_EName_185", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_186() As String
        Get
            Return ResourceManager.GetString("Items_EName_186", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_187() As String
        Get
            Return ResourceManager.GetString("Items_EName_187", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_188() As String
        Get
            Return ResourceManager.GetString("Items_EName_188", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_189() As String
        Get
            Return ResourceManager.GetString("Items_EName_189", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_19() As String
        Get
            Return ResourceManager.GetString("Items_EName_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_190() As String
        Get
            Return ResourceManager.GetString("Items_EName_190", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_191() As String
        Get
            Return ResourceManager.GetString("Items_EName_191", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_192() As String
        Get
            Return ResourceManager.GetString("Items_EName_192", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_193() As String
        Get
            Return ResourceManager.GetString("Items_EName_193", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_194() As String
        Get
            Return ResourceManager.GetString("Items_EName_194", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_195() As String
        Get
            Return ResourceManager.GetString("Items_EName_195", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_196() As String
        Get
            Return ResourceManager.GetString("Items_EName_196", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_197() As String
        Get
            Return ResourceManager.GetString("Items_EName_197", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_198() As String
        Get
            Return ResourceManager.GetString("Items_EName_198", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_199() As String
        Get
            Return ResourceManager.GetString("Items_EName_199", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_2() As String
        Get
            Return ResourceManager.GetString("Items_EName_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_20() As String
        Get
            Return ResourceManager.GetString("Items_EName_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_200() As String
        Get
            Return ResourceManager.GetString("Items_EName_200", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_201() As String
        Get
            Return ResourceManager.GetString("Items_EName_201", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_202() As String
        Get
            Return ResourceManager.GetString("Items_EName_202", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_203() As String
        Get
            Return ResourceManager.GetString("Items_EName_203", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_204() As String
        Get
            Return ResourceManager.GetString("Items_EName_204", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_205() As String
        Get
            Return ResourceManager.GetString("Items_EName_205", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_206() As String
        Get
            Return ResourceManager.GetString("Items_EName_206", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_207() As String
        Get
            Return ResourceManager.GetString("Items_EName_207", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_208() As String
        Get
            Return ResourceManager.GetString("Items_EName_208", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_209() As String
        Get
            Return ResourceManager.GetString("Items_EName_209", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_21() As String
        Get
            Return ResourceManager.GetString("Items_EName_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_210() As String
        Get
            Return ResourceManager.GetString("Items_EName_210", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_211() As String
        Get
            Return ResourceManager.GetString("Items_EName_211", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_212() As String
        Get
            Return ResourceManager.GetString("Items_EName_212", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_213() As String
        Get
            Return ResourceManager.GetString("Items_EName_213", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_214() As String
        Get
            Return ResourceManager.GetString("Items_EName_214", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_215() As String
        Get
            Return ResourceManager.GetString("Items_EName_215", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_216() As String
        Get
            Return ResourceManager.GetString("Items_EName_216", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_217() As String
        Get
            Return ResourceManager.GetString("Items_EName_217", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_218() As String
        Get
            Return ResourceManager.GetString("Items_EName_218", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_219() As String
        Get
            Return ResourceManager.GetString("Items_EName_219", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_22() As String
        Get
            Return ResourceManager.GetString("Items_EName_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_220() As String
        Get
            Return ResourceManager.GetString("Items_EName_220", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_221() As String
        Get
            Return ResourceManager.GetString("Items_EName_221", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_222() As String
        Get
            Return ResourceManager.GetString("Items_EName_222", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_223() As String
        Get
            Return ResourceManager.GetString("Items_EName_223", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_224() As String
        Get
            Return ResourceManager.GetString("Items_EName_224", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_225() As String
        Get
            Return ResourceManager.GetString("Items_EName_225", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_226() As String
        Get
            Return ResourceManager.GetString("Items_EName_226", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_227() As String
        Get
            Return ResourceManager.GetString("Items_EName_227", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_228() As String
        Get
            Return ResourceManager.GetString("Items_EName_228", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_229() As String
        Get
            Return ResourceManager.GetString("Items_EName_229", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_23() As String
        Get
            Return ResourceManager.GetString("Items_EName_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_230() As String
        Get
            Return ResourceManager.GetString("Items_EName_230", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_231() As String
        Get
            Return ResourceManager.GetString("Items_EName_231", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_232() As String
        Get
            Return ResourceManager.GetString("Items_EName_232", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_233() As String
        Get
            Return ResourceManager.GetString("Items_EName_233", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_234() As String
        Get
            Return ResourceManager.GetString("Items_EName_234", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_235() As String
        Get
            Return ResourceManager.GetString("Items_EName_235", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_236() As String
        Get
            Return ResourceManager.GetString("Items_EName_236", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_237() As String
        Get
            Return ResourceManager.GetString("Items_EName_237", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_238() As String
        Get
            Return ResourceManager.GetString("Items_EName_238", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_239() As String
        Get
            Return ResourceManager.GetString("Items_EName_239", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_24() As String
        Get
            Return ResourceManager.GetString("Items_EName_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_240() As String
        Get
            Return ResourceManager.GetString("Items_EName_240", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_241() As String
        Get
            Return ResourceManager.GetString("Items_EName_241", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_242() As String
        Get
            Return ResourceManager.GetString("Items_EName_242", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_243() As String
        Get
            Return ResourceManager.GetString("Items_EName_243", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_244() As String
        Get
            Return ResourceManager.GetString("Items_EName_244", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_245() As String
        Get
            Return ResourceManager.GetString("Items_EName_245", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_246() As String
        Get
            Return ResourceManager.GetString("Items_EName_246", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_247() As String
        Get
            Return ResourceManager.GetString("Items_EName_247", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_248() As String
        Get
            Return ResourceManager.GetString("Items_EName_248", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_249() As String
        Get
            Return ResourceManager.GetString("Items_EName_249", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_25() As String
        Get
            Return ResourceManager.GetString("Items_EName_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_250() As String
        Get
            Return ResourceManager.GetString("Items_EName_250", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_251() As String
        Get
            Return ResourceManager.GetString("Items_EName_251", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_252() As String
        Get
            Return ResourceManager.GetString("Items_EName_252", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_253() As String
        Get
            Return ResourceManager.GetString("Items_EName_253", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_254() As String
        Get
            Return ResourceManager.GetString("Items_EName_254", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_255() As String
        Get
            Return ResourceManager.GetString("Items_EName_255", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_256() As String
        Get
            Return ResourceManager.GetString("Items_EName_256", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_257() As String
        Get
            Return ResourceManager.GetString("Items_EName_257", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_258() As String
        Get
            Return ResourceManager.GetString("Items_EName_258", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_259() As String
        Get
            Return ResourceManager.GetString("Items_EName_259", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_26() As String
        Get
            Return ResourceManager.GetString("Items_EName_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_260() As String
        Get
            Return ResourceManager.GetString("Items_EName_260", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_261() As String
        Get
            Return ResourceManager.GetString("Items_EName_261", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_262() As String
        Get
            Return ResourceManager.GetString("Items_EName_262", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_263() As String
        Get
            Return ResourceManager.GetString("Items_EName_263", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_264() As String
        Get
            Return ResourceManager.GetString("Items_EName_264", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_265() As String
        Get
            Return ResourceManager.GetString("Items_EName_265", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_266() As String
        Get
            Return ResourceManager.GetString("Items_EName_266", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_267() As String
        Get
            Return ResourceManager.GetString("Items_EName_267", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_268() As String
        Get
            Return ResourceManager.GetString("Items_EName_268", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_269() As String
        Get
            Return ResourceManager.GetString("Items_EName_269", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_27() As String
        Get
            Return ResourceManager.GetString("Items_EName_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_270() As String
        Get
            Return ResourceManager.GetString("Items_EName_270", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_271() As String
        Get
            Return ResourceManager.GetString("Items_EName_271", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_272() As String
        Get
            Return ResourceManager.GetString("Items_EName_272", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_EName_273() As String
        Get
            Return ResourceManager.GetString("Items_EName_273", resourceCulture)
        End Get
    End Property

End Class
